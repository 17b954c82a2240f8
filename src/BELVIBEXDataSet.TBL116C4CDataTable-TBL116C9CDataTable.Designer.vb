Option Strict Off
Option Explicit On

Partial Public Class BELVIBEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBL116C4CDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBL116C4CRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL116C4CRowDeleting As TBL116C4CRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL116C4CRowDeleted As TBL116C4CRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTBL116C4CRow(ByVal row As TBL116C4CRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTBL116C4CRow(ByVal TBL116FLD001 As Integer, ByVal parentTBL114RowByFK_TBL114_TBL116C4C As TBL114Row, ByVal TBL116FLD004 As Integer, ByVal TBL116FLD005 As Integer, ByVal TBL116FLD006 As String, ByVal TBL116FLD007 As String, ByVal TBL116FLD008 As Date, ByVal TBL116FLD009 As Date, ByVal TBL116FLD010 As Date, ByVal TBL116FLD011 As Integer, ByVal TBL116FLD012 As Integer, ByVal TBL116FLD013 As Integer, ByVal TBL116FLD014 As Date, ByVal TBL116FLD015 As String, ByVal TBL116FLD016 As Boolean, ByVal TBL116FLD017 As Date, ByVal TBL116FLD018 As String, ByVal TBL116FLD019 As Boolean, ByVal TBL116FLD020 As String, ByVal TBL116FLD021 As Date, ByVal TBL116FLD022 As String, ByVal TBL116FLD023 As String, ByVal TBL116FLD024() As Byte, ByVal TBL116FLD025 As Integer) As TBL116C4CRow
            Dim rowTBL116C4CRow As TBL116C4CRow = CType(Me.NewRow,TBL116C4CRow)
            Dim columnValuesArray() As Object = New Object() {TBL116FLD001, Nothing, Nothing, TBL116FLD004, TBL116FLD005, TBL116FLD006, TBL116FLD007, TBL116FLD008, TBL116FLD009, TBL116FLD010, TBL116FLD011, TBL116FLD012, TBL116FLD013, TBL116FLD014, TBL116FLD015, TBL116FLD016, TBL116FLD017, TBL116FLD018, TBL116FLD019, TBL116FLD020, TBL116FLD021, TBL116FLD022, TBL116FLD023, TBL116FLD024, TBL116FLD025}
            If (Not (parentTBL114RowByFK_TBL114_TBL116C4C) Is Nothing) Then
                columnValuesArray(1) = parentTBL114RowByFK_TBL114_TBL116C4C(0)
            End If
            rowTBL116C4CRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBL116C4CRow)
            Return rowTBL116C4CRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTBL116FLD001TBL116FLD002TBL116FLD006(ByVal TBL116FLD001 As Integer, ByVal TBL116FLD002 As Integer, ByVal TBL116FLD006 As String) As TBL116C4CRow
            Return CType(Me.Rows.Find(New Object() {TBL116FLD001, TBL116FLD002, TBL116FLD006}),TBL116C4CRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBL116C4CDataTable = CType(MyBase.Clone,TBL116C4CDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBL116C4CDataTable()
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTBL116FLD001 = New Global.System.Data.DataColumn("TBL116FLD001", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL116FLD001)
            Me.columnTBL116FLD002 = New Global.System.Data.DataColumn("TBL116FLD002", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL116FLD002)
            Me.columnTBL116FLD003 = New Global.System.Data.DataColumn("TBL116FLD003", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL116FLD003)
            Me.columnTBL116FLD004 = New Global.System.Data.DataColumn("TBL116FLD004", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL116FLD004)
            Me.columnTBL116FLD005 = New Global.System.Data.DataColumn("TBL116FLD005", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL116FLD005)
            Me.columnTBL116FLD006 = New Global.System.Data.DataColumn("TBL116FLD006", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL116FLD006)
            Me.columnTBL116FLD007 = New Global.System.Data.DataColumn("TBL116FLD007", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL116FLD007)
            Me.columnTBL116FLD008 = New Global.System.Data.DataColumn("TBL116FLD008", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL116FLD008)
            Me.columnTBL116FLD009 = New Global.System.Data.DataColumn("TBL116FLD009", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL116FLD009)
            Me.columnTBL116FLD010 = New Global.System.Data.DataColumn("TBL116FLD010", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL116FLD010)
            Me.columnTBL116FLD011 = New Global.System.Data.DataColumn("TBL116FLD011", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL116FLD011)
            Me.columnTBL116FLD012 = New Global.System.Data.DataColumn("TBL116FLD012", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL116FLD012)
            Me.columnTBL116FLD013 = New Global.System.Data.DataColumn("TBL116FLD013", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL116FLD013)
            Me.columnTBL116FLD014 = New Global.System.Data.DataColumn("TBL116FLD014", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL116FLD014)
            Me.columnTBL116FLD015 = New Global.System.Data.DataColumn("TBL116FLD015", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL116FLD015)
            Me.columnTBL116FLD016 = New Global.System.Data.DataColumn("TBL116FLD016", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL116FLD016)
            Me.columnTBL116FLD017 = New Global.System.Data.DataColumn("TBL116FLD017", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL116FLD017)
            Me.columnTBL116FLD018 = New Global.System.Data.DataColumn("TBL116FLD018", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL116FLD018)
            Me.columnTBL116FLD019 = New Global.System.Data.DataColumn("TBL116FLD019", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL116FLD019)
            Me.columnTBL116FLD020 = New Global.System.Data.DataColumn("TBL116FLD020", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL116FLD020)
            Me.columnTBL116FLD021 = New Global.System.Data.DataColumn("TBL116FLD021", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL116FLD021)
            Me.columnTBL116FLD022 = New Global.System.Data.DataColumn("TBL116FLD022", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL116FLD022)
            Me.columnTBL116FLD023 = New Global.System.Data.DataColumn("TBL116FLD023", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL116FLD023)
            Me.columnTBL116FLD024 = New Global.System.Data.DataColumn("TBL116FLD024", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL116FLD024)
            Me.columnTBL116FLD025 = New Global.System.Data.DataColumn("TBL116FLD025", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL116FLD025)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTBL116FLD001, Me.columnTBL116FLD002, Me.columnTBL116FLD006}, true))
            Me.columnTBL116FLD001.AllowDBNull = false
            Me.columnTBL116FLD002.AllowDBNull = false
            Me.columnTBL116FLD003.AutoIncrement = true
            Me.columnTBL116FLD003.AutoIncrementSeed = -1
            Me.columnTBL116FLD003.AutoIncrementStep = -1
            Me.columnTBL116FLD003.AllowDBNull = false
            Me.columnTBL116FLD003.ReadOnly = true
            Me.columnTBL116FLD006.AllowDBNull = false
            Me.columnTBL116FLD006.MaxLength = 100
            Me.columnTBL116FLD007.MaxLength = 255
            Me.columnTBL116FLD015.MaxLength = 50
            Me.columnTBL116FLD016.AllowDBNull = false
            Me.columnTBL116FLD018.MaxLength = 50
            Me.columnTBL116FLD019.AllowDBNull = false
            Me.columnTBL116FLD020.MaxLength = 50
            Me.columnTBL116FLD022.MaxLength = 50
            Me.columnTBL116FLD023.MaxLength = 1073741823
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTBL116C4CRow() As TBL116C4CRow
            Return CType(Me.NewRow,TBL116C4CRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBL116C4CRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBL116C4CRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TBL116C4CRowChangedEvent) Is Nothing) Then
                RaiseEvent TBL116C4CRowChanged(Me, New TBL116C4CRowChangeEvent(CType(e.Row,TBL116C4CRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TBL116C4CRowChangingEvent) Is Nothing) Then
                RaiseEvent TBL116C4CRowChanging(Me, New TBL116C4CRowChangeEvent(CType(e.Row,TBL116C4CRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBL116C4CRowDeletedEvent) Is Nothing) Then
                RaiseEvent TBL116C4CRowDeleted(Me, New TBL116C4CRowChangeEvent(CType(e.Row,TBL116C4CRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBL116C4CRowDeletingEvent) Is Nothing) Then
                RaiseEvent TBL116C4CRowDeleting(Me, New TBL116C4CRowChangeEvent(CType(e.Row,TBL116C4CRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTBL116C4CRow(ByVal row As TBL116C4CRow)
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
            attribute2.FixedValue = "TBL116C4CDataTable"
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
    Partial Public Class TBL116C9CDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBL116C9CRow)
        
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
            Me.TableName = "TBL116C9C"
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
        
    End Class
    
End Class
