Option Strict Off
Option Explicit On

Partial Public Class BELVIBEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBL116DataTable
        Inherits Global.System.Data.TypedTableBase(Of TBL116Row)
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBL116Row
            Get
                Return CType(Me.Rows(index),TBL116Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTBL116Row(ByVal row As TBL116Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTBL116Row(ByVal parentTBL110RowByFK_TBL110_TBL116 As TBL110Row, ByVal parentTBL114RowByFK_TBL114_TBL116 As TBL114Row, ByVal TBL116FLD004 As Integer, ByVal TBL116FLD005 As Integer, ByVal TBL116FLD006 As String, ByVal TBL116FLD007 As String, ByVal TBL116FLD008 As Date, ByVal TBL116FLD009 As Date, ByVal TBL116FLD010 As Date, ByVal TBL116FLD011 As Integer, ByVal TBL116FLD012 As Integer, ByVal TBL116FLD013 As Integer, ByVal TBL116FLD014 As Date, ByVal TBL116FLD015 As String, ByVal TBL116FLD016 As Boolean, ByVal TBL116FLD017 As Date, ByVal TBL116FLD018 As String, ByVal TBL116FLD019 As Boolean, ByVal TBL116FLD020 As String, ByVal TBL116FLD021 As Date, ByVal TBL116FLD022 As String, ByVal TBL116FLD023 As String, ByVal TBL116FLD024 As Byte(), ByVal TBL116FLD025 As Integer) As TBL116Row
            Dim rowTBL116Row As TBL116Row = CType(Me.NewRow,TBL116Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, TBL116FLD004, TBL116FLD005, TBL116FLD006, TBL116FLD007, TBL116FLD008, TBL116FLD009, TBL116FLD010, TBL116FLD011, TBL116FLD012, TBL116FLD013, TBL116FLD014, TBL116FLD015, TBL116FLD016, TBL116FLD017, TBL116FLD018, TBL116FLD019, TBL116FLD020, TBL116FLD021, TBL116FLD022, TBL116FLD023, TBL116FLD024, TBL116FLD025}
            If (Not (parentTBL110RowByFK_TBL110_TBL116) Is Nothing) Then
                columnValuesArray(0) = parentTBL110RowByFK_TBL110_TBL116(0)
            End If
            If (Not (parentTBL114RowByFK_TBL114_TBL116) Is Nothing) Then
                columnValuesArray(1) = parentTBL114RowByFK_TBL114_TBL116(0)
            End If
            rowTBL116Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBL116Row)
            Return rowTBL116Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTBL116FLD001TBL116FLD002TBL116FLD006(ByVal TBL116FLD001 As Integer, ByVal TBL116FLD002 As Integer, ByVal TBL116FLD006 As String) As TBL116Row
            Return CType(Me.Rows.Find(New Object() {TBL116FLD001, TBL116FLD002, TBL116FLD006}),TBL116Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBL116DataTable = CType(MyBase.Clone,TBL116DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBL116DataTable()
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
        Public Function NewTBL116Row() As TBL116Row
            Return CType(Me.NewRow,TBL116Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBL116Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBL116Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TBL116RowChanged(Me, New TBL116RowChangeEvent(CType(e.Row,TBL116Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TBL116RowChanging(Me, New TBL116RowChangeEvent(CType(e.Row,TBL116Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TBL116RowDeleted(Me, New TBL116RowChangeEvent(CType(e.Row,TBL116Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TBL116RowDeleting(Me, New TBL116RowChangeEvent(CType(e.Row,TBL116Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTBL116Row(ByVal row As TBL116Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
