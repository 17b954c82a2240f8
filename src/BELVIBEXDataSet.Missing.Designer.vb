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
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBL103_EXERCTYPERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBL103_EXERCTYPERow)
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
        Public ReadOnly Property TBL116FLD002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD002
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
        Public ReadOnly Property TBL116FLD002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL116FLD002
            End Get
        End Property
    End Class
End Class
