' Defines a strongly typed table of fourteen columns, TBL105FLD001 through TBL105FLD014, nested in
' the BELVIBEXDataSet partial class, with members that add, find, remove and clone its rows as
' TBL105Row objects. The public constructor runs InitClass to create the columns and constraints.
' Deserialization and Clone instead run InitVars, which rebinds the private column fields to
' columns that already exist, matched by name. Each base row change or delete notification is
' passed on as a typed event carrying the TBL105Row. GetTypedTableSchema supplies the XML schema
' type used for serialization and adds the dataset's schema to the caller's schema set unless a
' matching copy is already there.
Partial Public Class BELVIBEXDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' The XmlSchemaProvider attribute names GetTypedTableSchema, so XML serialization asks that
    ''' shared method for the table's schema type instead of reflecting over the class.
    ''' TypedTableBase lets callers enumerate the rows already typed as TBL105Row.
    ''' </summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TBL105DataTable
        Inherits Global.System.Data.TypedTableBase(Of TBL105Row)
        
        ''' <summary>
        ''' Each of the fourteen column fields caches the DataColumn of the same name, so the typed
        ''' accessors avoid a lookup by string. They are assigned in InitClass when columns are
        ''' created and in InitVars when columns already exist, so any code that adds or renames a
        ''' column must keep both methods in step.
        ''' </summary>
        Private columnTBL105FLD001 As Global.System.Data.DataColumn
        
        Private columnTBL105FLD002 As Global.System.Data.DataColumn
        
        Private columnTBL105FLD003 As Global.System.Data.DataColumn
        
        Private columnTBL105FLD004 As Global.System.Data.DataColumn
        
        Private columnTBL105FLD005 As Global.System.Data.DataColumn
        
        Private columnTBL105FLD006 As Global.System.Data.DataColumn
        
        Private columnTBL105FLD007 As Global.System.Data.DataColumn
        
        Private columnTBL105FLD008 As Global.System.Data.DataColumn
        
        Private columnTBL105FLD009 As Global.System.Data.DataColumn
        
        Private columnTBL105FLD010 As Global.System.Data.DataColumn
        
        Private columnTBL105FLD011 As Global.System.Data.DataColumn
        
        Private columnTBL105FLD012 As Global.System.Data.DataColumn
        
        Private columnTBL105FLD013 As Global.System.Data.DataColumn
        
        Private columnTBL105FLD014 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty table named TBL105 with its full column set and constraints;
        ''' CreateInstance also returns an instance built this way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBL105"
            ' BeginInit and EndInit bracket InitClass so that column and constraint setup runs as
            ' one initialization, after the table name is already set.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing DataTable but none of its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when the source table overrides its
        ''' DataSet's value, so a table that merely inherits them keeps inheriting. The source must
        ''' belong to a DataSet, because table.DataSet is read without a null check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than by object identity, so two
            ' culture objects for the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when the table is deserialized: the base constructor restores the columns from the
        ''' serialization data, and InitVars then points the typed column fields at those restored
        ''' columns; without it every Column property would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns the field cached by InitClass or InitVars, which is the
        ''' same DataColumn instance that the Columns collection holds under that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL105FLD001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL105FLD001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL105FLD002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL105FLD002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL105FLD003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL105FLD003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL105FLD004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL105FLD004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL105FLD005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL105FLD005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL105FLD006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL105FLD006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL105FLD007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL105FLD007
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL105FLD008Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL105FLD008
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL105FLD009Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL105FLD009
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL105FLD010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL105FLD010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL105FLD011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL105FLD011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL105FLD012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL105FLD012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL105FLD013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL105FLD013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL105FLD014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL105FLD014
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count, which includes rows marked Deleted that stay in the collection until
        ''' their changes are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the base row at that position to TBL105Row; the cast holds for rows this table
        ''' creates, because NewRowFromBuilder builds them as TBL105Row. An index outside 0 to Count
        ''' - 1 throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBL105Row
            Get
                Return CType(Me.Rows(index),TBL105Row)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the OnRow overrides below. TBL105RowChanging and
        ''' TBL105RowDeleting fire before the change is applied, and the other two fire after it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL105RowChanging As TBL105RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL105RowChanged As TBL105RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL105RowDeleting As TBL105RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL105RowDeleted As TBL105RowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row the caller built, normally through NewTBL105Row. Rows.Add enforces the
        ''' constraints from InitClass, so a duplicate or missing TBL105FLD003 raises an exception
        ''' and the row is not added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTBL105Row(ByVal row As TBL105Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and appends a row from one argument per column, except TBL105FLD001, which has no
        ''' parameter. Because the value arguments are typed as Integer, Date and Boolean, this
        ''' overload always stores real values in those columns rather than DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTBL105Row(ByVal TBL105FLD002 As Integer, ByVal TBL105FLD003 As String, ByVal TBL105FLD004 As String, ByVal TBL105FLD005 As Integer, ByVal TBL105FLD006 As Integer, ByVal TBL105FLD007 As Integer, ByVal TBL105FLD008 As Integer, ByVal TBL105FLD009 As String, ByVal TBL105FLD010 As Date, ByVal TBL105FLD011 As Boolean, ByVal TBL105FLD012 As String, ByVal TBL105FLD013 As Date, ByVal TBL105FLD014 As Integer) As TBL105Row
            Dim rowTBL105Row As TBL105Row = CType(Me.NewRow,TBL105Row)
            ' The array follows column order, with Nothing in the first slot so the auto-increment
            ' column fills itself. On a fresh table, the first call yields TBL105FLD001 = -1 and
            ' the second yields -2.
            Dim columnValuesArray() As Object = New Object() {Nothing, TBL105FLD002, TBL105FLD003, TBL105FLD004, TBL105FLD005, TBL105FLD006, TBL105FLD007, TBL105FLD008, TBL105FLD009, TBL105FLD010, TBL105FLD011, TBL105FLD012, TBL105FLD013, TBL105FLD014}
            rowTBL105Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBL105Row)
            ' The returned row is already attached, so later edits to it are tracked as changes to
            ' an Added row.
            Return rowTBL105Row
        End Function
        
        ''' <summary>
        ''' Looks up a row by TBL105FLD003, which Constraint1 in InitClass makes the primary key.
        ''' Rows.Find relies on that key and returns Nothing when no row matches, so callers must
        ''' check the result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTBL105FLD003(ByVal TBL105FLD003 As String) As TBL105Row
            Return CType(Me.Rows.Find(New Object() {TBL105FLD003}),TBL105Row)
        End Function
        
        ''' <summary>
        ''' MyBase.Clone copies the structure without data into a new instance obtained through
        ''' CreateInstance. InitVars then rebinds the column fields to the clone's own columns, so
        ''' the clone's typed accessors don't point at this table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBL105DataTable = CType(MyBase.Clone,TBL105DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations such as Clone create a TBL105DataTable rather than a plain
        ''' DataTable, which is what makes the CType in Clone succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBL105DataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each field by column name from the existing Columns collection. A name that is
        ''' not present leaves that field Nothing rather than throwing, so a schema with a renamed
        ''' column only shows up later, when the matching Column property is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTBL105FLD001 = MyBase.Columns("TBL105FLD001")
            Me.columnTBL105FLD002 = MyBase.Columns("TBL105FLD002")
            Me.columnTBL105FLD003 = MyBase.Columns("TBL105FLD003")
            Me.columnTBL105FLD004 = MyBase.Columns("TBL105FLD004")
            Me.columnTBL105FLD005 = MyBase.Columns("TBL105FLD005")
            Me.columnTBL105FLD006 = MyBase.Columns("TBL105FLD006")
            Me.columnTBL105FLD007 = MyBase.Columns("TBL105FLD007")
            Me.columnTBL105FLD008 = MyBase.Columns("TBL105FLD008")
            Me.columnTBL105FLD009 = MyBase.Columns("TBL105FLD009")
            Me.columnTBL105FLD010 = MyBase.Columns("TBL105FLD010")
            Me.columnTBL105FLD011 = MyBase.Columns("TBL105FLD011")
            Me.columnTBL105FLD012 = MyBase.Columns("TBL105FLD012")
            Me.columnTBL105FLD013 = MyBase.Columns("TBL105FLD013")
            Me.columnTBL105FLD014 = MyBase.Columns("TBL105FLD014")
        End Sub
        
        ''' <summary>
        ''' Creates the fourteen columns in a fixed order and then the constraints. The order
        ''' matters because AddTBL105Row fills ItemArray by position, so inserting or moving a
        ''' column here must be mirrored in its value array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes each column serialize as a child XML element rather than
            ' as an attribute.
            Me.columnTBL105FLD001 = New Global.System.Data.DataColumn("TBL105FLD001", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL105FLD001)
            Me.columnTBL105FLD002 = New Global.System.Data.DataColumn("TBL105FLD002", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL105FLD002)
            Me.columnTBL105FLD003 = New Global.System.Data.DataColumn("TBL105FLD003", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL105FLD003)
            Me.columnTBL105FLD004 = New Global.System.Data.DataColumn("TBL105FLD004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL105FLD004)
            Me.columnTBL105FLD005 = New Global.System.Data.DataColumn("TBL105FLD005", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL105FLD005)
            Me.columnTBL105FLD006 = New Global.System.Data.DataColumn("TBL105FLD006", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL105FLD006)
            Me.columnTBL105FLD007 = New Global.System.Data.DataColumn("TBL105FLD007", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL105FLD007)
            Me.columnTBL105FLD008 = New Global.System.Data.DataColumn("TBL105FLD008", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL105FLD008)
            Me.columnTBL105FLD009 = New Global.System.Data.DataColumn("TBL105FLD009", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL105FLD009)
            Me.columnTBL105FLD010 = New Global.System.Data.DataColumn("TBL105FLD010", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL105FLD010)
            Me.columnTBL105FLD011 = New Global.System.Data.DataColumn("TBL105FLD011", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL105FLD011)
            Me.columnTBL105FLD012 = New Global.System.Data.DataColumn("TBL105FLD012", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL105FLD012)
            Me.columnTBL105FLD013 = New Global.System.Data.DataColumn("TBL105FLD013", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL105FLD013)
            Me.columnTBL105FLD014 = New Global.System.Data.DataColumn("TBL105FLD014", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL105FLD014)
            ' The final True makes Constraint1 the primary key on TBL105FLD003, which Rows.Find in
            ' FindByTBL105FLD003 depends on. Constraint2 enforces uniqueness on TBL105FLD001
            ' without making it a key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTBL105FLD003}, true))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnTBL105FLD001}, false))
            ' Seed -1 and step -1 make locally assigned TBL105FLD001 values run -1, -2, -3 and so
            ' on, each distinct as Constraint2 requires. ReadOnly stops the value from being
            ' changed through the row once the row has been added to the table.
            Me.columnTBL105FLD001.AutoIncrement = true
            Me.columnTBL105FLD001.AutoIncrementSeed = -1
            Me.columnTBL105FLD001.AutoIncrementStep = -1
            Me.columnTBL105FLD001.AllowDBNull = false
            Me.columnTBL105FLD001.ReadOnly = true
            Me.columnTBL105FLD001.Unique = true
            ' As the key, TBL105FLD003 rejects DBNull and duplicates, and MaxLength 50 makes
            ' assigning a longer string fail.
            Me.columnTBL105FLD003.AllowDBNull = false
            Me.columnTBL105FLD003.Unique = true
            Me.columnTBL105FLD003.MaxLength = 50
            ' MaxLength applies only to the string columns given a limit here; TBL105FLD009 and
            ' TBL105FLD012 allow 100 characters and TBL105FLD004 allows 255.
            Me.columnTBL105FLD004.MaxLength = 255
            Me.columnTBL105FLD009.MaxLength = 100
            ' Apart from TBL105FLD001 and TBL105FLD003, TBL105FLD011 is the only column that
            ' rejects DBNull, so a row built through NewTBL105Row must set it before being added.
            Me.columnTBL105FLD011.AllowDBNull = false
            Me.columnTBL105FLD012.MaxLength = 100
        End Sub
        
        ''' <summary>
        ''' Returns a detached row whose TBL105FLD001 is already taken from the auto-increment
        ''' sequence, with the other columns at DBNull. The row joins the table only when passed to
        ''' AddTBL105Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTBL105Row() As TBL105Row
            Return CType(Me.NewRow,TBL105Row)
        End Function
        
        ''' <summary>
        ''' The base table calls this whenever NewRow creates a row, which is why those rows are
        ''' TBL105Row instances; GetRowType reports the same type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBL105Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBL105Row)
        End Function
        
        ''' <summary>
        ''' Each OnRow override calls the base first, so the untyped events and the base processing
        ''' run before the typed event. The typed wrapper is built only when at least one handler is
        ''' attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TBL105RowChangedEvent) Is Nothing) Then
                RaiseEvent TBL105RowChanged(Me, New TBL105RowChangeEvent(CType(e.Row,TBL105Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' This fires before the proposed values are committed, so a handler that throws here stops
        ''' the change and the exception reaches the code that made it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TBL105RowChangingEvent) Is Nothing) Then
                RaiseEvent TBL105RowChanging(Me, New TBL105RowChangeEvent(CType(e.Row,TBL105Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time TBL105RowDeleted is raised, the row is in the Deleted state, so handlers can
        ''' read only the original versions of its column values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBL105RowDeletedEvent) Is Nothing) Then
                RaiseEvent TBL105RowDeleted(Me, New TBL105RowChangeEvent(CType(e.Row,TBL105Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' TBL105RowDeleting fires while the row still holds its current values, the last point
        ''' where handlers can read them normally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBL105RowDeletingEvent) Is Nothing) Then
                RaiseEvent TBL105RowDeleting(Me, New TBL105RowChangeEvent(CType(e.Row,TBL105Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection outright, so no Deleted row remains for
        ''' later change tracking. Passing a row that is not in this table raises an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTBL105Row(ByVal row As TBL105Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the schema type that XML serialization uses for this table: a sequence of two
        ''' wildcards, one for inline schema content and one for diffgram content, plus fixed
        ''' namespace and tableTypeName attributes that identify the typed table. It also places the
        ''' dataset's schema in xs unless a schema already there under the same target namespace
        ''' compares as a match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh BELVIBEXDataSet is created only to read its Namespace and schema, which lets
            ' this shared method work without any existing table instance.
            Dim ds As BELVIBEXDataSet = New BELVIBEXDataSet()
            ' The first wildcard admits any number of elements from the XML Schema namespace,
            ' including none, since Decimal.MaxValue for MaxOccurs stands for unbounded. Lax
            ' processing validates them only where a declaration is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element in the diffgram namespace and
            ' leaves MaxOccurs at its default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue pins both attributes, so an instance carrying a different namespace or
            ' table type name fails schema validation.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TBL105DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for this target namespace, each candidate is written
            ' to s2 and compared with the dataset schema written to s1, so a matching schema is
            ' not added a second time.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 before each candidate, so bytes from a longer
                        ' earlier candidate cannot remain after a shorter write.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only streams of equal length are compared further; for example, a
                        ' 4,000-byte dataset schema is passed over against a 3,980-byte candidate
                        ' without reading either stream.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together one byte per step, and the loop stops
                            ' at the end of s1 or after reading a pair of bytes that differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match, and type is returned
                            ' without adding dsSchema, leaving xs unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed whether the method returns from inside the loop,
                    ' finishes scanning or throws while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the target namespace or no candidate matched, so
            ' the caller's set ends up holding the dataset schema alongside the returned type.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
