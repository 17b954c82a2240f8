Option Strict Off
Option Explicit On

Partial Public Class BELVIBEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBL103_PERFIXERow
        Inherits Global.System.Data.DataRow
        
        Private tableTBL103_PERFIXE As TBL103_PERFIXEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL102FLD002() As String
            Get
                Return CType(Me(Me.tableTBL103_PERFIXE.TBL102FLD002Column),String)
            End Get
            Set
                Me(Me.tableTBL103_PERFIXE.TBL102FLD002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL103FLD004Null() As Boolean
            Return Me.IsNull(Me.tableTBL103_PERFIXE.TBL103FLD004Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL103FLD004Null()
            Me(Me.tableTBL103_PERFIXE.TBL103FLD004Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL103FLD005Null() As Boolean
            Return Me.IsNull(Me.tableTBL103_PERFIXE.TBL103FLD005Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL103FLD005Null()
            Me(Me.tableTBL103_PERFIXE.TBL103FLD005Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBL103_IDTYPERow
        Inherits Global.System.Data.DataRow
        
        Private tableTBL103_IDTYPE As TBL103_IDTYPEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBL103_IDTYPE = CType(Me.Table,TBL103_IDTYPEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL103FLD002() As Integer
            Get
                Return CType(Me(Me.tableTBL103_IDTYPE.TBL103FLD002Column),Integer)
            End Get
            Set
                Me(Me.tableTBL103_IDTYPE.TBL103FLD002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL103FLD003() As String
            Get
                Return CType(Me(Me.tableTBL103_IDTYPE.TBL103FLD003Column),String)
            End Get
            Set
                Me(Me.tableTBL103_IDTYPE.TBL103FLD003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL103FLD004() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL103_IDTYPE.TBL103FLD004Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL103FLD004' dans la table 'TBL103_IDTYPE' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL103_IDTYPE.TBL103FLD004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL103FLD005() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL103_IDTYPE.TBL103FLD005Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL103FLD005' dans la table 'TBL103_IDTYPE' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL103_IDTYPE.TBL103FLD005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL102FLD002() As String
            Get
                Return CType(Me(Me.tableTBL103_IDTYPE.TBL102FLD002Column),String)
            End Get
            Set
                Me(Me.tableTBL103_IDTYPE.TBL102FLD002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL103FLD004Null() As Boolean
            Return Me.IsNull(Me.tableTBL103_IDTYPE.TBL103FLD004Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL103FLD004Null()
            Me(Me.tableTBL103_IDTYPE.TBL103FLD004Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL103FLD005Null() As Boolean
            Return Me.IsNull(Me.tableTBL103_IDTYPE.TBL103FLD005Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL103FLD005Null()
            Me(Me.tableTBL103_IDTYPE.TBL103FLD005Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBL103_GRPDOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBL103_GRPDOS As TBL103_GRPDOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBL103_GRPDOS = CType(Me.Table,TBL103_GRPDOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL103FLD002() As Integer
            Get
                Return CType(Me(Me.tableTBL103_GRPDOS.TBL103FLD002Column),Integer)
            End Get
            Set
                Me(Me.tableTBL103_GRPDOS.TBL103FLD002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL103FLD003() As String
            Get
                Return CType(Me(Me.tableTBL103_GRPDOS.TBL103FLD003Column),String)
            End Get
            Set
                Me(Me.tableTBL103_GRPDOS.TBL103FLD003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL103FLD004() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL103_GRPDOS.TBL103FLD004Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL103FLD004' dans la table 'TBL103_GRPDOS' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL103_GRPDOS.TBL103FLD004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL103FLD005() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL103_GRPDOS.TBL103FLD005Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL103FLD005' dans la table 'TBL103_GRPDOS' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL103_GRPDOS.TBL103FLD005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL102FLD002() As String
            Get
                Return CType(Me(Me.tableTBL103_GRPDOS.TBL102FLD002Column),String)
            End Get
            Set
                Me(Me.tableTBL103_GRPDOS.TBL102FLD002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL103FLD004Null() As Boolean
            Return Me.IsNull(Me.tableTBL103_GRPDOS.TBL103FLD004Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL103FLD004Null()
            Me(Me.tableTBL103_GRPDOS.TBL103FLD004Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL103FLD005Null() As Boolean
            Return Me.IsNull(Me.tableTBL103_GRPDOS.TBL103FLD005Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL103FLD005Null()
            Me(Me.tableTBL103_GRPDOS.TBL103FLD005Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBL000Row
        Inherits Global.System.Data.DataRow
        
        Private tableTBL000 As TBL000DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBL000 = CType(Me.Table,TBL000DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL000FLD001() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBL000.TBL000FLD001Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL000FLD001' dans la table 'TBL000' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL000.TBL000FLD001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL000FLD002() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBL000.TBL000FLD002Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL000FLD002' dans la table 'TBL000' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL000.TBL000FLD002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL000FLD001Null() As Boolean
            Return Me.IsNull(Me.tableTBL000.TBL000FLD001Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL000FLD001Null()
            Me(Me.tableTBL000.TBL000FLD001Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL000FLD002Null() As Boolean
            Return Me.IsNull(Me.tableTBL000.TBL000FLD002Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL000FLD002Null()
            Me(Me.tableTBL000.TBL000FLD002Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBL103_ACTTYPERow
        Inherits Global.System.Data.DataRow
        
        Private tableTBL103_ACTTYPE As TBL103_ACTTYPEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBL103_ACTTYPE = CType(Me.Table,TBL103_ACTTYPEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL103FLD002() As Integer
            Get
                Return CType(Me(Me.tableTBL103_ACTTYPE.TBL103FLD002Column),Integer)
            End Get
            Set
                Me(Me.tableTBL103_ACTTYPE.TBL103FLD002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL103FLD003() As String
            Get
                Return CType(Me(Me.tableTBL103_ACTTYPE.TBL103FLD003Column),String)
            End Get
            Set
                Me(Me.tableTBL103_ACTTYPE.TBL103FLD003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL103FLD004() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL103_ACTTYPE.TBL103FLD004Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL103FLD004' dans la table 'TBL103_ACTTYPE' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL103_ACTTYPE.TBL103FLD004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL103FLD005() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL103_ACTTYPE.TBL103FLD005Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL103FLD005' dans la table 'TBL103_ACTTYPE' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL103_ACTTYPE.TBL103FLD005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL102FLD002() As String
            Get
                Return CType(Me(Me.tableTBL103_ACTTYPE.TBL102FLD002Column),String)
            End Get
            Set
                Me(Me.tableTBL103_ACTTYPE.TBL102FLD002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL103FLD004Null() As Boolean
            Return Me.IsNull(Me.tableTBL103_ACTTYPE.TBL103FLD004Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL103FLD004Null()
            Me(Me.tableTBL103_ACTTYPE.TBL103FLD004Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL103FLD005Null() As Boolean
            Return Me.IsNull(Me.tableTBL103_ACTTYPE.TBL103FLD005Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL103FLD005Null()
            Me(Me.tableTBL103_ACTTYPE.TBL103FLD005Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBL120Row
        Inherits Global.System.Data.DataRow
        
        Private tableTBL120 As TBL120DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBL120 = CType(Me.Table,TBL120DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL120FLD001() As Integer
            Get
                Return CType(Me(Me.tableTBL120.TBL120FLD001Column),Integer)
            End Get
            Set
                Me(Me.tableTBL120.TBL120FLD001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL120FLD002() As Integer
            Get
                Return CType(Me(Me.tableTBL120.TBL120FLD002Column),Integer)
            End Get
            Set
                Me(Me.tableTBL120.TBL120FLD002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL120FLD003() As Integer
            Get
                Return CType(Me(Me.tableTBL120.TBL120FLD003Column),Integer)
            End Get
            Set
                Me(Me.tableTBL120.TBL120FLD003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL120FLD004() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL120.TBL120FLD004Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL120FLD004' dans la table 'TBL120' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL120.TBL120FLD004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL120FLD005() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBL120.TBL120FLD005Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL120FLD005' dans la table 'TBL120' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL120.TBL120FLD005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL120FLD006() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBL120.TBL120FLD006Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL120FLD006' dans la table 'TBL120' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL120.TBL120FLD006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL120FLD007() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL120.TBL120FLD007Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL120FLD007' dans la table 'TBL120' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL120.TBL120FLD007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL120FLD008() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBL120.TBL120FLD008Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL120FLD008' dans la table 'TBL120' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL120.TBL120FLD008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL120FLD009() As Boolean
            Get
                Return CType(Me(Me.tableTBL120.TBL120FLD009Column),Boolean)
            End Get
            Set
                Me(Me.tableTBL120.TBL120FLD009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL120FLD010() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL120.TBL120FLD010Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL120FLD010' dans la table 'TBL120' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL120.TBL120FLD010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL120FLD011() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBL120.TBL120FLD011Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL120FLD011' dans la table 'TBL120' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL120.TBL120FLD011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL110Row() As TBL110Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TBL110_TBL120")),TBL110Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TBL110_TBL120"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL120FLD004Null() As Boolean
            Return Me.IsNull(Me.tableTBL120.TBL120FLD004Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL120FLD004Null()
            Me(Me.tableTBL120.TBL120FLD004Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL120FLD005Null() As Boolean
            Return Me.IsNull(Me.tableTBL120.TBL120FLD005Column)
        End Function
        
    End Class
    
End Class
