Option Strict Off
Option Explicit On

Partial Public Class BELVIBEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBL110DataTable
        Inherits Global.System.Data.TypedTableBase(Of TBL110Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL110FLD005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL110FLD005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL110FLD006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL110FLD006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL110FLD007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL110FLD007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL110FLD008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL110FLD008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL110FLD009Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL110FLD009
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL110FLD010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL110FLD010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL110FLD011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL110FLD011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL110FLD012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL110FLD012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL110FLD013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL110FLD013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL110FLD014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL110FLD014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL110FLD015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL110FLD015
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL110FLD016Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL110FLD016
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL110FLD017Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL110FLD017
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL110FLD018Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL110FLD018
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL110FLD019Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL110FLD019
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL110FLD020Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL110FLD020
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBL110Row
            Get
                Return CType(Me.Rows(index),TBL110Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTBL110Row(ByVal row As TBL110Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTBL110Row( _
                    ByVal TBL110FLD002 As String,  _
                    ByVal TBL110FLD003 As Integer,  _
                    ByVal TBL110FLD004 As String,  _
                    ByVal TBL110FLD005 As String,  _
                    ByVal TBL110FLD006 As String,  _
                    ByVal TBL110FLD007 As String,  _
                    ByVal TBL110FLD008 As String,  _
                    ByVal TBL110FLD009 As String,  _
                    ByVal TBL110FLD010 As Date,  _
                    ByVal TBL110FLD011 As Integer,  _
                    ByVal TBL110FLD012 As Integer,  _
                    ByVal TBL110FLD013 As Boolean,  _
                    ByVal TBL110FLD014 As Integer,  _
                    ByVal TBL110FLD015 As Integer,  _
                    ByVal TBL110FLD016 As String,  _
                    ByVal TBL110FLD017 As Date,  _
                    ByVal TBL110FLD018 As Boolean,  _
                    ByVal TBL110FLD019 As String,  _
                    ByVal TBL110FLD020 As Date) As TBL110Row
            Dim rowTBL110Row As TBL110Row = CType(Me.NewRow,TBL110Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, TBL110FLD002, TBL110FLD003, TBL110FLD004, TBL110FLD005, TBL110FLD006, TBL110FLD007, TBL110FLD008, TBL110FLD009, TBL110FLD010, TBL110FLD011, TBL110FLD012, TBL110FLD013, TBL110FLD014, TBL110FLD015, TBL110FLD016, TBL110FLD017, TBL110FLD018, TBL110FLD019, TBL110FLD020}
            rowTBL110Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBL110Row)
            Return rowTBL110Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTBL110FLD001(ByVal TBL110FLD001 As Integer) As TBL110Row
            Return CType(Me.Rows.Find(New Object() {TBL110FLD001}),TBL110Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBL110DataTable = CType(MyBase.Clone,TBL110DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBL110DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTBL110FLD001 = MyBase.Columns("TBL110FLD001")
            Me.columnTBL110FLD002 = MyBase.Columns("TBL110FLD002")
            Me.columnTBL110FLD003 = MyBase.Columns("TBL110FLD003")
            Me.columnTBL110FLD004 = MyBase.Columns("TBL110FLD004")
            Me.columnTBL110FLD005 = MyBase.Columns("TBL110FLD005")
            Me.columnTBL110FLD006 = MyBase.Columns("TBL110FLD006")
            Me.columnTBL110FLD007 = MyBase.Columns("TBL110FLD007")
            Me.columnTBL110FLD008 = MyBase.Columns("TBL110FLD008")
            Me.columnTBL110FLD009 = MyBase.Columns("TBL110FLD009")
            Me.columnTBL110FLD010 = MyBase.Columns("TBL110FLD010")
            Me.columnTBL110FLD011 = MyBase.Columns("TBL110FLD011")
            Me.columnTBL110FLD012 = MyBase.Columns("TBL110FLD012")
            Me.columnTBL110FLD013 = MyBase.Columns("TBL110FLD013")
            Me.columnTBL110FLD014 = MyBase.Columns("TBL110FLD014")
            Me.columnTBL110FLD015 = MyBase.Columns("TBL110FLD015")
            Me.columnTBL110FLD016 = MyBase.Columns("TBL110FLD016")
            Me.columnTBL110FLD017 = MyBase.Columns("TBL110FLD017")
            Me.columnTBL110FLD018 = MyBase.Columns("TBL110FLD018")
            Me.columnTBL110FLD019 = MyBase.Columns("TBL110FLD019")
            Me.columnTBL110FLD020 = MyBase.Columns("TBL110FLD020")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTBL110FLD001 = New Global.System.Data.DataColumn("TBL110FLD001", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL110FLD001)
            Me.columnTBL110FLD002 = New Global.System.Data.DataColumn("TBL110FLD002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL110FLD002)
            Me.columnTBL110FLD003 = New Global.System.Data.DataColumn("TBL110FLD003", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL110FLD003)
            Me.columnTBL110FLD004 = New Global.System.Data.DataColumn("TBL110FLD004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL110FLD004)
            Me.columnTBL110FLD005 = New Global.System.Data.DataColumn("TBL110FLD005", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL110FLD005)
            Me.columnTBL110FLD006 = New Global.System.Data.DataColumn("TBL110FLD006", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL110FLD006)
            Me.columnTBL110FLD007 = New Global.System.Data.DataColumn("TBL110FLD007", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL110FLD007)
            Me.columnTBL110FLD008 = New Global.System.Data.DataColumn("TBL110FLD008", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL110FLD008)
            Me.columnTBL110FLD009 = New Global.System.Data.DataColumn("TBL110FLD009", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL110FLD009)
            Me.columnTBL110FLD010 = New Global.System.Data.DataColumn("TBL110FLD010", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL110FLD010)
            Me.columnTBL110FLD011 = New Global.System.Data.DataColumn("TBL110FLD011", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL110FLD011)
            Me.columnTBL110FLD012 = New Global.System.Data.DataColumn("TBL110FLD012", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL110FLD012)
            Me.columnTBL110FLD013 = New Global.System.Data.DataColumn("TBL110FLD013", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL110FLD013)
            Me.columnTBL110FLD014 = New Global.System.Data.DataColumn("TBL110FLD014", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL110FLD014)
            Me.columnTBL110FLD015 = New Global.System.Data.DataColumn("TBL110FLD015", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL110FLD015)
            Me.columnTBL110FLD016 = New Global.System.Data.DataColumn("TBL110FLD016", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL110FLD016)
            Me.columnTBL110FLD017 = New Global.System.Data.DataColumn("TBL110FLD017", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL110FLD017)
            Me.columnTBL110FLD018 = New Global.System.Data.DataColumn("TBL110FLD018", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL110FLD018)
            Me.columnTBL110FLD019 = New Global.System.Data.DataColumn("TBL110FLD019", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL110FLD019)
            Me.columnTBL110FLD020 = New Global.System.Data.DataColumn("TBL110FLD020", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL110FLD020)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTBL110FLD001}, true))
            Me.columnTBL110FLD001.AutoIncrement = true
            Me.columnTBL110FLD001.AutoIncrementSeed = -1
            Me.columnTBL110FLD001.AutoIncrementStep = -1
            Me.columnTBL110FLD001.AllowDBNull = false
            Me.columnTBL110FLD001.ReadOnly = true
            Me.columnTBL110FLD001.Unique = true
            Me.columnTBL110FLD002.AllowDBNull = false
            Me.columnTBL110FLD002.MaxLength = 50
            Me.columnTBL110FLD004.MaxLength = 255
            Me.columnTBL110FLD005.MaxLength = 100
            Me.columnTBL110FLD006.MaxLength = 100
            Me.columnTBL110FLD007.MaxLength = 255
            Me.columnTBL110FLD008.MaxLength = 100
            Me.columnTBL110FLD009.MaxLength = 255
            Me.columnTBL110FLD013.AllowDBNull = false
            Me.columnTBL110FLD016.MaxLength = 100
            Me.columnTBL110FLD018.AllowDBNull = false
            Me.columnTBL110FLD019.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTBL110Row() As TBL110Row
            Return CType(Me.NewRow,TBL110Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBL110Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBL110Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TBL110RowChanged(Me, New TBL110RowChangeEvent(CType(e.Row,TBL110Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TBL110RowChanging(Me, New TBL110RowChangeEvent(CType(e.Row,TBL110Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TBL110RowDeleted(Me, New TBL110RowChangeEvent(CType(e.Row,TBL110Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TBL110RowDeleting(Me, New TBL110RowChangeEvent(CType(e.Row,TBL110Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTBL110Row(ByVal row As TBL110Row)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "TBL110DataTable"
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
    Partial Public Class TBL113DataTable
        Inherits Global.System.Data.TypedTableBase(Of TBL113Row)
        
        Private columnTBL113FLD001 As Global.System.Data.DataColumn
        
        Private columnTBL113FLD002 As Global.System.Data.DataColumn
        
        Private columnTBL113FLD003 As Global.System.Data.DataColumn
        
        Private columnTBL113FLD004 As Global.System.Data.DataColumn
        
        Private columnTBL113FLD005 As Global.System.Data.DataColumn
        
        Private columnTBL113FLD006 As Global.System.Data.DataColumn
        
        Private columnTBL113FLD007 As Global.System.Data.DataColumn
        
        Private columnTBL113FLD008 As Global.System.Data.DataColumn
        
        Private columnTBL113FLD009 As Global.System.Data.DataColumn
        
        Private columnTBL113FLD010 As Global.System.Data.DataColumn
        
        Private columnTBL113FLD011 As Global.System.Data.DataColumn
        
        Private columnTBL113FLD012 As Global.System.Data.DataColumn
        
        Private columnTBL113FLD013 As Global.System.Data.DataColumn
        
        Private columnTBL113FLD014 As Global.System.Data.DataColumn
        
        Private columnTBL113FLD015 As Global.System.Data.DataColumn
        
        Private columnTBL113FLD016 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL113RowChanging As TBL113RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL113RowChanged As TBL113RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL113RowDeleting As TBL113RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL113RowDeleted As TBL113RowChangeEventHandler
        
    End Class
    
End Class
