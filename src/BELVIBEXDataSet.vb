' BELVIBEXDataSet is a DataSet that holds typed tables; here it nests TBL101_CDataTable and
' TBL105_LIBDataTable, each built on TypedTableBase so rows come back as their own row classes.
' TBL101_CDataTable builds its eight columns, a composite primary key and column limits in
' InitClass when it is created fresh. It rebinds its cached column fields in InitVars when the
' columns already exist, after deserialization or Clone. Its add, find and remove helpers and its
' four typed row events all pass through the base DataTable, and the shared schema method lets
' XmlSerializer describe the table.
Partial Public Class BELVIBEXDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' The schema provider attribute makes XmlSerializer call the shared GetTypedTableSchema method
    ''' below instead of reflecting over the class, so that method must keep its exact name and
    ''' signature.
    ''' </summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TBL101_CDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBL101_CRow)
        
        ''' <summary>
        ''' The column fields are filled by InitClass when the table builds its own columns, or by
        ''' InitVars when they already exist; until one of them runs, every column property below
        ''' returns Nothing.
        ''' </summary>
        Private columnTBL101FLD001 As Global.System.Data.DataColumn
        
        Private columnTBL101FLD002 As Global.System.Data.DataColumn
        
        Private columnTBL101FLD003 As Global.System.Data.DataColumn
        
        Private columnTBL101FLD004 As Global.System.Data.DataColumn
        
        Private columnTBL101FLD005 As Global.System.Data.DataColumn
        
        Private columnTBL101FLD006 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TBL103FLD004 is a column of this table like the others, sitting seventh in column order
        ''' between TBL101FLD006 and TBL101FLD007, and that order is what AddTBL101_CRow's value
        ''' array must follow.
        ''' </summary>
        Private columnTBL103FLD004 As Global.System.Data.DataColumn
        
        Private columnTBL101FLD007 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBL101_C"
            ' BeginInit and EndInit bracket InitClass so the table's initialization work runs
            ' once, after every column and the key constraint have been added.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Each setting is copied only where it differs from the owning DataSet's, so matching
            ' settings keep following the DataSet; table.DataSet must not be Nothing here, or
            ' these reads throw NullReferenceException.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name strings rather than as objects, so two
            ' equal cultures count as the same.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, with no comparison against the
            ' DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized stream, so InitVars
            ' must follow to point the cached fields at them instead of calling InitClass, which
            ' would add the columns a second time.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL101FLD001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL101FLD001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL101FLD002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL101FLD002
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL101FLD003Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL101FLD003
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL101FLD004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL101FLD004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL101FLD005Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL101FLD005
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL101FLD006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL101FLD006
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL103FLD004Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL103FLD004
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL101FLD007Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBL101FLD007
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) keeps Count out of designer property grids; it simply reports
        ''' Rows.Count.
        ''' </summary>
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBL101_CRow
            Get
                ' The cast holds because NewRowFromBuilder makes every row this table creates a
                ' TBL101_CRow; an index outside 0 to Count minus 1 makes the row collection throw.
                Return CType(Me.Rows(index),TBL101_CRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events below are raised from the OnRow overrides only after the base
        ''' DataTable has raised its own untyped events for the same change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL101_CRowChanging As TBL101_CRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL101_CRowChanged As TBL101_CRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL101_CRowDeleting As TBL101_CRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBL101_CRowDeleted As TBL101_CRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTBL101_CRow(ByVal row As TBL101_CRow)
            ' Rows.Add enforces the table's rules, so a null TBL101FLD003 or TBL101FLD006, or a
            ' duplicate pair of those two values, makes the add throw and leaves the row out of
            ' the table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTBL101_CRow(ByVal TBL101FLD002 As String, ByVal TBL101FLD003 As String, ByVal TBL101FLD004 As String, ByVal TBL101FLD005 As String, ByVal TBL101FLD006 As Integer, ByVal TBL103FLD004 As String, ByVal TBL101FLD007 As String) As TBL101_CRow
            ' The row comes from NewRow, which runs through NewRowFromBuilder, so the cast to
            ' TBL101_CRow cannot fail.
            Dim rowTBL101_CRow As TBL101_CRow = CType(Me.NewRow,TBL101_CRow)
            ' Values must follow the column order set in InitClass; the leading Nothing means no
            ' value for TBL101FLD001, so its auto-increment number is kept, for example -1 for the
            ' first row added and -2 for the next.
            Dim columnValuesArray() As Object = New Object() {Nothing, TBL101FLD002, TBL101FLD003, TBL101FLD004, TBL101FLD005, TBL101FLD006, TBL103FLD004, TBL101FLD007}
            rowTBL101_CRow.ItemArray = columnValuesArray
            ' The row is added before it is returned, so a caller gets back a row already in the
            ' table, and any constraint failure surfaces here as an exception instead.
            Me.Rows.Add(rowTBL101_CRow)
            Return rowTBL101_CRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTBL101FLD003TBL101FLD006(ByVal TBL101FLD003 As String, ByVal TBL101FLD006 As Integer) As TBL101_CRow
            ' Find works only because InitClass marks the TBL101FLD003 and TBL101FLD006 pair as
            ' the primary key; the array order must match that key order, and when no row matches,
            ' Find returns Nothing.
            Return CType(Me.Rows.Find(New Object() {TBL101FLD003, TBL101FLD006}),TBL101_CRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone copies the structure into a new instance from CreateInstance; InitVars
            ' then rebinds the fields to the clone's own columns, so they do not point at this
            ' table's columns.
            Dim cln As TBL101_CDataTable = CType(MyBase.Clone,TBL101_CDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' CreateInstance lets base operations such as Clone produce this typed table rather
            ' than a plain DataTable.
            Return New TBL101_CDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, so a renamed or missing column leaves its field as
            ' Nothing rather than raising an error here.
            Me.columnTBL101FLD001 = MyBase.Columns("TBL101FLD001")
            Me.columnTBL101FLD002 = MyBase.Columns("TBL101FLD002")
            Me.columnTBL101FLD003 = MyBase.Columns("TBL101FLD003")
            Me.columnTBL101FLD004 = MyBase.Columns("TBL101FLD004")
            Me.columnTBL101FLD005 = MyBase.Columns("TBL101FLD005")
            Me.columnTBL101FLD006 = MyBase.Columns("TBL101FLD006")
            Me.columnTBL103FLD004 = MyBase.Columns("TBL103FLD004")
            Me.columnTBL101FLD007 = MyBase.Columns("TBL101FLD007")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the order that AddTBL101_CRow's value array relies on; moving
            ' one means changing that array to match.
            Me.columnTBL101FLD001 = New Global.System.Data.DataColumn("TBL101FLD001", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL101FLD001)
            Me.columnTBL101FLD002 = New Global.System.Data.DataColumn("TBL101FLD002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL101FLD002)
            Me.columnTBL101FLD003 = New Global.System.Data.DataColumn("TBL101FLD003", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL101FLD003)
            Me.columnTBL101FLD004 = New Global.System.Data.DataColumn("TBL101FLD004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL101FLD004)
            Me.columnTBL101FLD005 = New Global.System.Data.DataColumn("TBL101FLD005", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL101FLD005)
            Me.columnTBL101FLD006 = New Global.System.Data.DataColumn("TBL101FLD006", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL101FLD006)
            Me.columnTBL103FLD004 = New Global.System.Data.DataColumn("TBL103FLD004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL103FLD004)
            Me.columnTBL101FLD007 = New Global.System.Data.DataColumn("TBL101FLD007", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBL101FLD007)
            ' The final True makes this unique constraint the table's primary key over
            ' TBL101FLD003 then TBL101FLD006, which is the pair FindByTBL101FLD003TBL101FLD006
            ' searches on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTBL101FLD003, Me.columnTBL101FLD006}, true))
            ' With the seed and step both set to -1, rows added here are numbered -1, -2, -3 and
            ' so on, counting downward.
            Me.columnTBL101FLD001.AutoIncrement = true
            Me.columnTBL101FLD001.AutoIncrementSeed = -1
            Me.columnTBL101FLD001.AutoIncrementStep = -1
            ' TBL101FLD001 can never be null, and being ReadOnly it cannot be changed once its row
            ' is in the table.
            Me.columnTBL101FLD001.AllowDBNull = false
            Me.columnTBL101FLD001.ReadOnly = true
            ' Each MaxLength limits how long a string that column accepts; assigning a longer
            ' value throws.
            Me.columnTBL101FLD002.MaxLength = 255
            ' TBL101FLD003 and TBL101FLD006 reject nulls, as both are part of the primary key.
            Me.columnTBL101FLD003.AllowDBNull = false
            Me.columnTBL101FLD003.MaxLength = 100
            Me.columnTBL101FLD004.MaxLength = 100
            Me.columnTBL101FLD005.MaxLength = 100
            Me.columnTBL101FLD006.AllowDBNull = false
            Me.columnTBL103FLD004.MaxLength = 100
            Me.columnTBL101FLD007.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTBL101_CRow() As TBL101_CRow
            ' NewTBL101_CRow gives back a row that is detached until it is passed to
            ' AddTBL101_CRow or Rows.Add.
            Return CType(Me.NewRow,TBL101_CRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row the table makes passes through here, which is what makes the TBL101_CRow
            ' casts elsewhere in the class safe.
            Return New TBL101_CRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' GetRowType tells the base class which row type to use when it builds typed row
            ' arrays for this table.
            Return GetType(TBL101_CRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first so untyped RowChanged handlers run before the typed
            ' TBL101_CRowChanged handlers.
            MyBase.OnRowChanged(e)
            ' TBL101_CRowChangedEvent is the delegate field VB declares behind the event; checking
            ' it skips building the event arguments when no handler is attached.
            If (Not (Me.TBL101_CRowChangedEvent) Is Nothing) Then
                RaiseEvent TBL101_CRowChanged(Me, New TBL101_CRowChangeEvent(CType(e.Row,TBL101_CRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing handlers run before the change is committed, so an exception thrown from
            ' one of them stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.TBL101_CRowChangingEvent) Is Nothing) Then
                RaiseEvent TBL101_CRowChanging(Me, New TBL101_CRowChangeEvent(CType(e.Row,TBL101_CRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' After a delete, the row passed on is in its deleted state, so its current values can
            ' no longer be read from it.
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBL101_CRowDeletedEvent) Is Nothing) Then
                RaiseEvent TBL101_CRowDeleted(Me, New TBL101_CRowChangeEvent(CType(e.Row,TBL101_CRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' OnRowDeleting follows the same pattern as the others: the base event first, then the
            ' typed one only when handlers exist.
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBL101_CRowDeletingEvent) Is Nothing) Then
                RaiseEvent TBL101_CRowDeleting(Me, New TBL101_CRowChangeEvent(CType(e.Row,TBL101_CRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTBL101_CRow(ByVal row As TBL101_CRow)
            ' Rows.Remove takes the row out of the table at once rather than marking it deleted,
            ' so no delete is left pending for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The complex type built here describes a table element holding an optional inline XML
            ' schema followed by one diffgram element that carries the data.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As BELVIBEXDataSet = New BELVIBEXDataSet()
            ' The first wildcard allows any number of XML Schema elements, from zero up to
            ' unbounded, validated laxly.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element in the diffgram namespace, which
            ' is where DataSet XML carries its row data.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attributes record the DataSet's namespace and this table's type name
            ' alongside the type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TBL101_CDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The full DataSet schema is needed because the table's element refers into it; it is
            ' added to the set only when an identical copy is not already present.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A matching target namespace alone is not enough, because different schemas can share
            ' a namespace, so each candidate is compared byte by byte.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds this DataSet's schema once, and each candidate schema is written
                    ' into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) clears the previous candidate's bytes from s2 before the
                        ' next one is written.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only schemas of equal length are compared further; for example, lengths
                        ' of 500 and 498 skip straight to the next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the first mismatched byte or at the end of s1; if
                            ' 500-byte schemas differ at byte 120, s1 stops at position 121.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end means every byte matched, so the schema is already
                            ' in the set and the type is returned without adding it again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' The schema is added here when no candidate matched, or when the set held nothing
            ' under its target namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TBL105_LIBDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBL105_LIBRow)
        
        ''' <summary>
        ''' The TBL105_LIB table follows the same build path as TBL101_C: it sets its name, then
        ''' runs InitClass between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBL105_LIB"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' As in the TBL101_C table, settings are copied only where they differ from the
            ' DataSet's, and table.DataSet must not be Nothing.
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
            ' After the base constructor restores the columns from the stream, InitVars rebinds
            ' the cached column fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL105FLD001Column() As Global.System.Data.DataColumn
            Get
                ' The field is returned as cached, so it is Nothing until InitClass or InitVars
                ' has set it.
                Return Me.columnTBL105FLD001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TBL105FLD001_CaptionColumn() As Global.System.Data.DataColumn
            Get
                ' TBL105FLD001_CaptionColumn works the same way, returning its cached column
                ' field.
                Return Me.columnTBL105FLD001_Caption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Count is Rows.Count, and it is hidden from designers just like TBL101_C's.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBL105_LIBRow
            Get
                ' The cast to TBL105_LIBRow holds only for rows this table created; an index out
                ' of range makes the row collection throw.
                Return CType(Me.Rows(index),TBL105_LIBRow)
            End Get
        End Property
        
    End Class
    
End Class
