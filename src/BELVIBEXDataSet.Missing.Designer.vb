Partial Public Class BELVIBEXDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL101_CRowChangeEventHandler(ByVal sender As Object, ByVal e As TBL101_CRowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL105_LIBRowChangeEventHandler(ByVal sender As Object, ByVal e As TBL105_LIBRowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL105RowChangeEventHandler(ByVal sender As Object, ByVal e As TBL105RowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL103_PERTYPERowChangeEventHandler(ByVal sender As Object, ByVal e As TBL103_PERTYPERowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL101_DRowChangeEventHandler(ByVal sender As Object, ByVal e As TBL101_DRowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL116C1ORowChangeEventHandler(ByVal sender As Object, ByVal e As TBL116C1ORowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL116C2ORowChangeEventHandler(ByVal sender As Object, ByVal e As TBL116C2ORowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL103_IDTYPERowChangeEventHandler(ByVal sender As Object, ByVal e As TBL103_IDTYPERowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL103_GRPDOSRowChangeEventHandler(ByVal sender As Object, ByVal e As TBL103_GRPDOSRowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL120RowChangeEventHandler(ByVal sender As Object, ByVal e As TBL120RowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL103_PROFILRowChangeEventHandler(ByVal sender As Object, ByVal e As TBL103_PROFILRowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ContribuablesListRowChangeEventHandler(ByVal sender As Object, ByVal e As ContribuablesListRowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL000RowChangeEventHandler(ByVal sender As Object, ByVal e As TBL000RowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL103_ACTTYPERowChangeEventHandler(ByVal sender As Object, ByVal e As TBL103_ACTTYPERowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL114RowChangeEventHandler(ByVal sender As Object, ByVal e As TBL114RowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL116RowChangeEventHandler(ByVal sender As Object, ByVal e As TBL116RowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL116C9CRowChangeEventHandler(ByVal sender As Object, ByVal e As TBL116C9CRowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL001RowChangeEventHandler(ByVal sender As Object, ByVal e As TBL001RowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL103_IMPOTTAXERowChangeEventHandler(ByVal sender As Object, ByVal e As TBL103_IMPOTTAXERowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL116C3ORowChangeEventHandler(ByVal sender As Object, ByVal e As TBL116C3ORowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL116C4ORowChangeEventHandler(ByVal sender As Object, ByVal e As TBL116C4ORowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL101RowChangeEventHandler(ByVal sender As Object, ByVal e As TBL101RowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL102RowChangeEventHandler(ByVal sender As Object, ByVal e As TBL102RowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL103_EXERCTYPERowChangeEventHandler(ByVal sender As Object, ByVal e As TBL103_EXERCTYPERowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL110RowChangeEventHandler(ByVal sender As Object, ByVal e As TBL110RowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL113RowChangeEventHandler(ByVal sender As Object, ByVal e As TBL113RowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL116C9ORowChangeEventHandler(ByVal sender As Object, ByVal e As TBL116C9ORowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL116C3CRowChangeEventHandler(ByVal sender As Object, ByVal e As TBL116C3CRowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL116C4CRowChangeEventHandler(ByVal sender As Object, ByVal e As TBL116C4CRowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL103_PERFIXERowChangeEventHandler(ByVal sender As Object, ByVal e As TBL103_PERFIXERowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL110_CAPTIONRowChangeEventHandler(ByVal sender As Object, ByVal e As TBL110_CAPTIONRowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL106RowChangeEventHandler(ByVal sender As Object, ByVal e As TBL106RowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL108RowChangeEventHandler(ByVal sender As Object, ByVal e As TBL108RowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL103RowChangeEventHandler(ByVal sender As Object, ByVal e As TBL103RowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL116C2CRowChangeEventHandler(ByVal sender As Object, ByVal e As TBL116C2CRowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL116C5ORowChangeEventHandler(ByVal sender As Object, ByVal e As TBL116C5ORowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL116C1CRowChangeEventHandler(ByVal sender As Object, ByVal e As TBL116C1CRowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL103_HOLTYPERowChangeEventHandler(ByVal sender As Object, ByVal e As TBL103_HOLTYPERowChangeEvent)

    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TBL116C5CRowChangeEventHandler(ByVal sender As Object, ByVal e As TBL116C5CRowChangeEvent)
    
    Partial Public Class TBL103_EXERCTYPEDataTable
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL103_EXERCTYPERowDeleting As TBL103_EXERCTYPERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL103_EXERCTYPERowDeleted As TBL103_EXERCTYPERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTBL103_EXERCTYPERow(ByVal row As TBL103_EXERCTYPERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTBL103_EXERCTYPERow(ByVal TBL103FLD003 As String, ByVal TBL103FLD004 As String, ByVal TBL103FLD005 As String, ByVal TBL102FLD002 As String) As TBL103_EXERCTYPERow
            Dim rowTBL103_EXERCTYPERow As TBL103_EXERCTYPERow = CType(Me.NewRow,TBL103_EXERCTYPERow)
            Dim columnValuesArray() As Object = New Object() {Nothing, TBL103FLD003, TBL103FLD004, TBL103FLD005, TBL102FLD002}
            rowTBL103_EXERCTYPERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBL103_EXERCTYPERow)
            Return rowTBL103_EXERCTYPERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBL103_EXERCTYPEDataTable = CType(MyBase.Clone,TBL103_EXERCTYPEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBL103_EXERCTYPEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTBL103FLD002 = MyBase.Columns("TBL103FLD002")
            Me.columnTBL103FLD003 = MyBase.Columns("TBL103FLD003")
            Me.columnTBL103FLD004 = MyBase.Columns("TBL103FLD004")
            Me.columnTBL103FLD005 = MyBase.Columns("TBL103FLD005")
            Me.columnTBL102FLD002 = MyBase.Columns("TBL102FLD002")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTBL103FLD002 = New Global.System.Data.DataColumn("TBL103FLD002", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL103FLD002)
            Me.columnTBL103FLD003 = New Global.System.Data.DataColumn("TBL103FLD003", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL103FLD003)
            Me.columnTBL103FLD004 = New Global.System.Data.DataColumn("TBL103FLD004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL103FLD004)
            Me.columnTBL103FLD005 = New Global.System.Data.DataColumn("TBL103FLD005", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL103FLD005)
            Me.columnTBL102FLD002 = New Global.System.Data.DataColumn("TBL102FLD002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL102FLD002)
            Me.columnTBL103FLD002.AutoIncrement = true
            Me.columnTBL103FLD002.AutoIncrementSeed = -1
            Me.columnTBL103FLD002.AutoIncrementStep = -1
            Me.columnTBL103FLD002.AllowDBNull = false
            Me.columnTBL103FLD002.ReadOnly = true
            Me.columnTBL103FLD003.AllowDBNull = false
            Me.columnTBL103FLD003.MaxLength = 100
            Me.columnTBL103FLD004.MaxLength = 100
            Me.columnTBL103FLD005.MaxLength = 100
            Me.columnTBL102FLD002.AllowDBNull = false
            Me.columnTBL102FLD002.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTBL103_EXERCTYPERow() As TBL103_EXERCTYPERow
            Return CType(Me.NewRow,TBL103_EXERCTYPERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBL103_EXERCTYPERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBL103_EXERCTYPERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TBL103_EXERCTYPERowChangedEvent) Is Nothing) Then
                RaiseEvent TBL103_EXERCTYPERowChanged(Me, New TBL103_EXERCTYPERowChangeEvent(CType(e.Row,TBL103_EXERCTYPERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TBL103_EXERCTYPERowChangingEvent) Is Nothing) Then
                RaiseEvent TBL103_EXERCTYPERowChanging(Me, New TBL103_EXERCTYPERowChangeEvent(CType(e.Row,TBL103_EXERCTYPERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBL103_EXERCTYPERowDeletedEvent) Is Nothing) Then
                RaiseEvent TBL103_EXERCTYPERowDeleted(Me, New TBL103_EXERCTYPERowChangeEvent(CType(e.Row,TBL103_EXERCTYPERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBL103_EXERCTYPERowDeletingEvent) Is Nothing) Then
                RaiseEvent TBL103_EXERCTYPERowDeleting(Me, New TBL103_EXERCTYPERowChangeEvent(CType(e.Row,TBL103_EXERCTYPERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTBL103_EXERCTYPERow(ByVal row As TBL103_EXERCTYPERow)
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
            attribute2.FixedValue = "TBL103_EXERCTYPEDataTable"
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
    Partial Public Class TBL116C1ODataTable
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New()
            MyBase.New()
            Me.TableName = "TBL116C1O"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property TBL116FLD001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property TBL116FLD002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property TBL116FLD003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property TBL116FLD004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property TBL116FLD005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property TBL116FLD006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property TBL116FLD007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBL116C1ORow
            Get
                Return CType(Me.Rows(index),TBL116C1ORow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL116C1ORowChanging As TBL116C1ORowChangeEventHandler
    End Class
    
    Partial Public Class TBL116C3CDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBL116C3C"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBL116C3CRow
            Get
                Return CType(Me.Rows(index),TBL116C3CRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL116C3CRowChanging As TBL116C3CRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL116C3CRowChanged As TBL116C3CRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL116C3CRowDeleting As TBL116C3CRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL116C3CRowDeleted As TBL116C3CRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTBL116C3CRow(ByVal row As TBL116C3CRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTBL116C3CRow(ByVal TBL116FLD001 As Integer, ByVal parentTBL114RowByFK_TBL114_TBL116C3C As TBL114Row, ByVal TBL116FLD004 As Integer, ByVal TBL116FLD005 As Integer, ByVal TBL116FLD006 As String, ByVal TBL116FLD007 As String, ByVal TBL116FLD008 As Date, ByVal TBL116FLD009 As Date, ByVal TBL116FLD010 As Date, ByVal TBL116FLD011 As Integer, ByVal TBL116FLD012 As Integer, ByVal TBL116FLD013 As Integer, ByVal TBL116FLD014 As Date, ByVal TBL116FLD015 As String, ByVal TBL116FLD016 As Boolean, ByVal TBL116FLD017 As Date, ByVal TBL116FLD018 As String, ByVal TBL116FLD019 As Boolean, ByVal TBL116FLD020 As String, ByVal TBL116FLD021 As Date, ByVal TBL116FLD022 As String, ByVal TBL116FLD023 As String, ByVal TBL116FLD024() As Byte, ByVal TBL116FLD025 As Integer) As TBL116C3CRow
            Dim rowTBL116C3CRow As TBL116C3CRow = CType(Me.NewRow,TBL116C3CRow)
            Dim columnValuesArray() As Object = New Object() {TBL116FLD001, Nothing, Nothing, TBL116FLD004, TBL116FLD005, TBL116FLD006, TBL116FLD007, TBL116FLD008, TBL116FLD009, TBL116FLD010, TBL116FLD011, TBL116FLD012, TBL116FLD013, TBL116FLD014, TBL116FLD015, TBL116FLD016, TBL116FLD017, TBL116FLD018, TBL116FLD019, TBL116FLD020, TBL116FLD021, TBL116FLD022, TBL116FLD023, TBL116FLD024, TBL116FLD025}
            If (Not (parentTBL114RowByFK_TBL114_TBL116C3C) Is Nothing) Then
                columnValuesArray(1) = parentTBL114RowByFK_TBL114_TBL116C3C(0)
            End If
            rowTBL116C3CRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBL116C3CRow)
            Return rowTBL116C3CRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTBL116FLD001TBL116FLD002TBL116FLD006(ByVal TBL116FLD001 As Integer, ByVal TBL116FLD002 As Integer, ByVal TBL116FLD006 As String) As TBL116C3CRow
            Return CType(Me.Rows.Find(New Object() {TBL116FLD001, TBL116FLD002, TBL116FLD006}),TBL116C3CRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBL116C3CDataTable = CType(MyBase.Clone,TBL116C3CDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBL116C3CDataTable()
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
    
    Partial Public Class TBL116C5CDataTable
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBL116C5CRow
            Get
                Return CType(Me.Rows(index),TBL116C5CRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL116C5CRowChanging As TBL116C5CRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL116C5CRowChanged As TBL116C5CRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL116C5CRowDeleting As TBL116C5CRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL116C5CRowDeleted As TBL116C5CRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTBL116C5CRow(ByVal row As TBL116C5CRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTBL116C5CRow( _
                    ByVal TBL116FLD001 As Integer,  _
                    ByVal parentTBL114RowByFK_TBL114_TBL116C5C As TBL114Row,  _
                    ByVal TBL116FLD004 As Integer,  _
                    ByVal TBL116FLD005 As Integer,  _
                    ByVal TBL116FLD006 As String,  _
                    ByVal TBL116FLD007 As String,  _
                    ByVal TBL116FLD008 As Date,  _
                    ByVal TBL116FLD009 As Date,  _
                    ByVal TBL116FLD010 As Date,  _
                    ByVal TBL116FLD011 As Integer,  _
                    ByVal TBL116FLD012 As Integer,  _
                    ByVal TBL116FLD013 As Integer,  _
                    ByVal TBL116FLD014 As Date,  _
                    ByVal TBL116FLD015 As String,  _
                    ByVal TBL116FLD016 As Boolean,  _
                    ByVal TBL116FLD017 As Date,  _
                    ByVal TBL116FLD018 As String,  _
                    ByVal TBL116FLD019 As Boolean,  _
                    ByVal TBL116FLD020 As String,  _
                    ByVal TBL116FLD021 As Date,  _
                    ByVal TBL116FLD022 As String,  _
                    ByVal TBL116FLD023 As String,  _
                    ByVal TBL116FLD024() As Byte,  _
                    ByVal TBL116FLD025 As Integer) As TBL116C5CRow
            Dim rowTBL116C5CRow As TBL116C5CRow = CType(Me.NewRow,TBL116C5CRow)
            Dim columnValuesArray() As Object = New Object() {TBL116FLD001, Nothing, Nothing, TBL116FLD004, TBL116FLD005, TBL116FLD006, TBL116FLD007, TBL116FLD008, TBL116FLD009, TBL116FLD010, TBL116FLD011, TBL116FLD012, TBL116FLD013, TBL116FLD014, TBL116FLD015, TBL116FLD016, TBL116FLD017, TBL116FLD018, TBL116FLD019, TBL116FLD020, TBL116FLD021, TBL116FLD022, TBL116FLD023, TBL116FLD024, TBL116FLD025}
            If (Not (parentTBL114RowByFK_TBL114_TBL116C5C) Is Nothing) Then
                columnValuesArray(1) = parentTBL114RowByFK_TBL114_TBL116C5C(0)
            End If
            rowTBL116C5CRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBL116C5CRow)
            Return rowTBL116C5CRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTBL116FLD001TBL116FLD002TBL116FLD006(ByVal TBL116FLD001 As Integer, ByVal TBL116FLD002 As Integer, ByVal TBL116FLD006 As String) As TBL116C5CRow
            Return CType(Me.Rows.Find(New Object() {TBL116FLD001, TBL116FLD002, TBL116FLD006}),TBL116C5CRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBL116C5CDataTable = CType(MyBase.Clone,TBL116C5CDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBL116C5CDataTable()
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
        Public Sub New()
            MyBase.New
            Me.TableName = "TBL116C5C"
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
    
    Partial Public Class TBL116C5ODataTable
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBL116C5ORow
            Get
                Return CType(Me.Rows(index),TBL116C5ORow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL116C5ORowChanging As TBL116C5ORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL116C5ORowChanged As TBL116C5ORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL116C5ORowDeleting As TBL116C5ORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL116C5ORowDeleted As TBL116C5ORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTBL116C5ORow(ByVal row As TBL116C5ORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTBL116C5ORow(ByVal TBL116FLD001 As Integer, ByVal parentTBL114RowByFK_TBL114_TBL116C5O As TBL114Row, ByVal TBL116FLD004 As Integer, ByVal TBL116FLD005 As Integer, ByVal TBL116FLD006 As String, ByVal TBL116FLD007 As String, ByVal TBL116FLD008 As Date, ByVal TBL116FLD009 As Date, ByVal TBL116FLD010 As Date, ByVal TBL116FLD011 As Integer, ByVal TBL116FLD012 As Integer, ByVal TBL116FLD013 As Integer, ByVal TBL116FLD014 As Date, ByVal TBL116FLD015 As String, ByVal TBL116FLD016 As Boolean, ByVal TBL116FLD017 As Date, ByVal TBL116FLD018 As String, ByVal TBL116FLD019 As Boolean, ByVal TBL116FLD020 As String, ByVal TBL116FLD021 As Date, ByVal TBL116FLD022 As String, ByVal TBL116FLD023 As String, ByVal TBL116FLD024 As Byte(), ByVal TBL116FLD025 As Integer) As TBL116C5ORow
            Dim rowTBL116C5ORow As TBL116C5ORow = CType(Me.NewRow,TBL116C5ORow)
            Dim columnValuesArray() As Object = New Object() {TBL116FLD001, Nothing, Nothing, TBL116FLD004, TBL116FLD005, TBL116FLD006, TBL116FLD007, TBL116FLD008, TBL116FLD009, TBL116FLD010, TBL116FLD011, TBL116FLD012, TBL116FLD013, TBL116FLD014, TBL116FLD015, TBL116FLD016, TBL116FLD017, TBL116FLD018, TBL116FLD019, TBL116FLD020, TBL116FLD021, TBL116FLD022, TBL116FLD023, TBL116FLD024, TBL116FLD025}
            If (Not (parentTBL114RowByFK_TBL114_TBL116C5O) Is Nothing) Then
                columnValuesArray(1) = parentTBL114RowByFK_TBL114_TBL116C5O(0)
            End If
            rowTBL116C5ORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBL116C5ORow)
            Return rowTBL116C5ORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTBL116FLD001TBL116FLD002TBL116FLD006(ByVal TBL116FLD001 As Integer, ByVal TBL116FLD002 As Integer, ByVal TBL116FLD006 As String) As TBL116C5ORow
            Return CType(Me.Rows.Find(New Object() {TBL116FLD001, TBL116FLD002, TBL116FLD006}),TBL116C5ORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBL116C5ODataTable = CType(MyBase.Clone,TBL116C5ODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBL116C5ODataTable()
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
        Public Sub New()
            MyBase.New
            Me.TableName = "TBL116C5O"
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
