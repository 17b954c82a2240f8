Option Strict Off
Option Explicit On

Partial Public Class BELVIBEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBL116C2ODataTable
        Inherits Global.System.Data.TypedTableBase(Of TBL116C2ORow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As BELVIBEXDataSet = New BELVIBEXDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TBL116C2ODataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TBL116C3ODataTable
        Inherits Global.System.Data.TypedTableBase(Of TBL116C3ORow)
        
        Private columnTBL116FLD001 As Global.System.Data.DataColumn
        
        Private columnTBL116FLD002 As Global.System.Data.DataColumn
        
        Private columnTBL116FLD003 As Global.System.Data.DataColumn
        
        Private columnTBL116FLD004 As Global.System.Data.DataColumn
        
        Private columnTBL116FLD005 As Global.System.Data.DataColumn
        
        Private columnTBL116FLD006 As Global.System.Data.DataColumn
        
        Private columnTBL116FLD007 As Global.System.Data.DataColumn
        
        Private columnTBL116FLD008 As Global.System.Data.DataColumn
        
        Private columnTBL116FLD009 As Global.System.Data.DataColumn
        
        Private columnTBL116FLD010 As Global.System.Data.DataColumn
        
        Private columnTBL116FLD011 As Global.System.Data.DataColumn
        
        Private columnTBL116FLD012 As Global.System.Data.DataColumn
        
        Private columnTBL116FLD013 As Global.System.Data.DataColumn
        
        Private columnTBL116FLD014 As Global.System.Data.DataColumn
        
        Private columnTBL116FLD015 As Global.System.Data.DataColumn
        
        Private columnTBL116FLD016 As Global.System.Data.DataColumn
        
        Private columnTBL116FLD017 As Global.System.Data.DataColumn
        
        Private columnTBL116FLD018 As Global.System.Data.DataColumn
        
        Private columnTBL116FLD019 As Global.System.Data.DataColumn
        
        Private columnTBL116FLD020 As Global.System.Data.DataColumn
        
        Private columnTBL116FLD021 As Global.System.Data.DataColumn
        
        Private columnTBL116FLD022 As Global.System.Data.DataColumn
        
        Private columnTBL116FLD023 As Global.System.Data.DataColumn
        
        Private columnTBL116FLD024 As Global.System.Data.DataColumn
        
        Private columnTBL116FLD025 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBL116C3O"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL116FLD001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL116FLD002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL116FLD003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL116FLD004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL116FLD005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL116FLD006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL116FLD007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL116FLD008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL116FLD009Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD009
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL116FLD010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL116FLD011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL116FLD012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL116FLD013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL116FLD014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL116FLD015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD015
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL116FLD016Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD016
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL116FLD017Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD017
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL116FLD018Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD018
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL116FLD019Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD019
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL116FLD020Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD020
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL116FLD021Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD021
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL116FLD022Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD022
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL116FLD023Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD023
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL116FLD024Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD024
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL116FLD025Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD025
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBL116C3ORow
            Get
                Return CType(Me.Rows(index),TBL116C3ORow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL116C3ORowChanging As TBL116C3ORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL116C3ORowChanged As TBL116C3ORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL116C3ORowDeleting As TBL116C3ORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL116C3ORowDeleted As TBL116C3ORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTBL116C3ORow(ByVal row As TBL116C3ORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTBL116C3ORow(ByVal TBL116FLD001 As Integer, ByVal parentTBL114RowByFK_TBL114_TBL116C3O As TBL114Row, ByVal TBL116FLD004 As Integer, ByVal TBL116FLD005 As Integer, ByVal TBL116FLD006 As String, ByVal TBL116FLD007 As String, ByVal TBL116FLD008 As Date, ByVal TBL116FLD009 As Date, ByVal TBL116FLD010 As Date, ByVal TBL116FLD011 As Integer, ByVal TBL116FLD012 As Integer, ByVal TBL116FLD013 As Integer, ByVal TBL116FLD014 As Date, ByVal TBL116FLD015 As String, ByVal TBL116FLD016 As Boolean, ByVal TBL116FLD017 As Date, ByVal TBL116FLD018 As String, ByVal TBL116FLD019 As Boolean, ByVal TBL116FLD020 As String, ByVal TBL116FLD021 As Date, ByVal TBL116FLD022 As String, ByVal TBL116FLD023 As String, ByVal TBL116FLD024 As Byte(), ByVal TBL116FLD025 As Integer) As TBL116C3ORow
            Dim rowTBL116C3ORow As TBL116C3ORow = CType(Me.NewRow,TBL116C3ORow)
            Dim columnValuesArray() As Object = New Object() {TBL116FLD001, Nothing, Nothing, TBL116FLD004, TBL116FLD005, TBL116FLD006, TBL116FLD007, TBL116FLD008, TBL116FLD009, TBL116FLD010, TBL116FLD011, TBL116FLD012, TBL116FLD013, TBL116FLD014, TBL116FLD015, TBL116FLD016, TBL116FLD017, TBL116FLD018, TBL116FLD019, TBL116FLD020, TBL116FLD021, TBL116FLD022, TBL116FLD023, TBL116FLD024, TBL116FLD025}
            If (Not (parentTBL114RowByFK_TBL114_TBL116C3O) Is Nothing) Then
                columnValuesArray(1) = parentTBL114RowByFK_TBL114_TBL116C3O(0)
            End If
            rowTBL116C3ORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBL116C3ORow)
            Return rowTBL116C3ORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTBL116FLD001TBL116FLD002TBL116FLD006(ByVal TBL116FLD001 As Integer, ByVal TBL116FLD002 As Integer, ByVal TBL116FLD006 As String) As TBL116C3ORow
            Return CType(Me.Rows.Find(New Object() {TBL116FLD001, TBL116FLD002, TBL116FLD006}),TBL116C3ORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBL116C3ODataTable = CType(MyBase.Clone,TBL116C3ODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBL116C3ODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTBL116FLD001 = MyBase.Columns("TBL116FLD001")
            Me.columnTBL116FLD002 = MyBase.Columns("TBL116FLD002")
            Me.columnTBL116FLD003 = MyBase.Columns("TBL116FLD003")
            Me.columnTBL116FLD004 = MyBase.Columns("TBL116FLD004")
            Me.columnTBL116FLD005 = MyBase.Columns("TBL116FLD005")
            Me.columnTBL116FLD006 = MyBase.Columns("TBL116FLD006")
            Me.columnTBL116FLD007 = MyBase.Columns("TBL116FLD007")
            Me.columnTBL116FLD008 = MyBase.Columns("TBL116FLD008")
            Me.columnTBL116FLD009 = MyBase.Columns("TBL116FLD009")
            Me.columnTBL116FLD010 = MyBase.Columns("TBL116FLD010")
            Me.columnTBL116FLD011 = MyBase.Columns("TBL116FLD011")
            Me.columnTBL116FLD012 = MyBase.Columns("TBL116FLD012")
            Me.columnTBL116FLD013 = MyBase.Columns("TBL116FLD013")
            Me.columnTBL116FLD014 = MyBase.Columns("TBL116FLD014")
            Me.columnTBL116FLD015 = MyBase.Columns("TBL116FLD015")
            Me.columnTBL116FLD016 = MyBase.Columns("TBL116FLD016")
            Me.columnTBL116FLD017 = MyBase.Columns("TBL116FLD017")
            Me.columnTBL116FLD018 = MyBase.Columns("TBL116FLD018")
            Me.columnTBL116FLD019 = MyBase.Columns("TBL116FLD019")
            Me.columnTBL116FLD020 = MyBase.Columns("TBL116FLD020")
            Me.columnTBL116FLD021 = MyBase.Columns("TBL116FLD021")
            Me.columnTBL116FLD022 = MyBase.Columns("TBL116FLD022")
            Me.columnTBL116FLD023 = MyBase.Columns("TBL116FLD023")
            Me.columnTBL116FLD024 = MyBase.Columns("TBL116FLD024")
            Me.columnTBL116FLD025 = MyBase.Columns("TBL116FLD025")
        End Sub
        
    End Class
    
End Class
