Partial Public Class BELVIBEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBL103_IMPOTTAXERow
        Inherits Global.System.Data.DataRow
        
        Private tableTBL103_IMPOTTAXE As TBL103_IMPOTTAXEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL103FLD003() As String
            Get
                Return CType(Me(Me.tableTBL103_IMPOTTAXE.TBL103FLD003Column),String)
            End Get
            Set
                Me(Me.tableTBL103_IMPOTTAXE.TBL103FLD003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL103FLD004() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL103_IMPOTTAXE.TBL103FLD004Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL103FLD004' dans la table 'TBL103_IMPOTTAXE' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL103_IMPOTTAXE.TBL103FLD004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL103FLD004Null() As Boolean
            Return Me.IsNull(Me.tableTBL103_IMPOTTAXE.TBL103FLD004Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL103FLD004Null()
            Me(Me.tableTBL103_IMPOTTAXE.TBL103FLD004Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBL103_EXERCTYPERow
        Inherits Global.System.Data.DataRow
        
        Private tableTBL103_EXERCTYPE As TBL103_EXERCTYPEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBL103_EXERCTYPE = CType(Me.Table,TBL103_EXERCTYPEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL103FLD002() As Integer
            Get
                Return CType(Me(Me.tableTBL103_EXERCTYPE.TBL103FLD002Column),Integer)
            End Get
            Set
                Me(Me.tableTBL103_EXERCTYPE.TBL103FLD002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL103FLD003() As String
            Get
                Return CType(Me(Me.tableTBL103_EXERCTYPE.TBL103FLD003Column),String)
            End Get
            Set
                Me(Me.tableTBL103_EXERCTYPE.TBL103FLD003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL103FLD004() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL103_EXERCTYPE.TBL103FLD004Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL103FLD004' dans la table 'TBL103_EXERCTYPE' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL103_EXERCTYPE.TBL103FLD004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL103FLD005() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL103_EXERCTYPE.TBL103FLD005Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL103FLD005' dans la table 'TBL103_EXERCTYPE' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL103_EXERCTYPE.TBL103FLD005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL102FLD002() As String
            Get
                Return CType(Me(Me.tableTBL103_EXERCTYPE.TBL102FLD002Column),String)
            End Get
            Set
                Me(Me.tableTBL103_EXERCTYPE.TBL102FLD002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL103FLD004Null() As Boolean
            Return Me.IsNull(Me.tableTBL103_EXERCTYPE.TBL103FLD004Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL103FLD004Null()
            Me(Me.tableTBL103_EXERCTYPE.TBL103FLD004Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL103FLD005Null() As Boolean
            Return Me.IsNull(Me.tableTBL103_EXERCTYPE.TBL103FLD005Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL103FLD005Null()
            Me(Me.tableTBL103_EXERCTYPE.TBL103FLD005Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBL116C1ORow
        Inherits Global.System.Data.DataRow
        
        Private tableTBL116C1O As TBL116C1ODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBL116C1O = CType(Me.Table,TBL116C1ODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD001() As Integer
            Get
                Return CType(Me(Me.tableTBL116C1O.TBL116FLD001Column),Integer)
            End Get
            Set
                Me(Me.tableTBL116C1O.TBL116FLD001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD002() As Integer
            Get
                Return CType(Me(Me.tableTBL116C1O.TBL116FLD002Column),Integer)
            End Get
            Set
                Me(Me.tableTBL116C1O.TBL116FLD002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD003() As Integer
            Get
                Return CType(Me(Me.tableTBL116C1O.TBL116FLD003Column),Integer)
            End Get
            Set
                Me(Me.tableTBL116C1O.TBL116FLD003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD004() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C1O.TBL116FLD004Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD004' dans la table 'TBL116C1O' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C1O.TBL116FLD004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD005() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C1O.TBL116FLD005Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD005' dans la table 'TBL116C1O' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C1O.TBL116FLD005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD006() As String
            Get
                Return CType(Me(Me.tableTBL116C1O.TBL116FLD006Column),String)
            End Get
            Set
                Me(Me.tableTBL116C1O.TBL116FLD006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD007() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C1O.TBL116FLD007Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD007' dans la table 'TBL116C1O' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C1O.TBL116FLD007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD008() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C1O.TBL116FLD008Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD008' dans la table 'TBL116C1O' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C1O.TBL116FLD008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD009() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C1O.TBL116FLD009Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD009' dans la table 'TBL116C1O' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C1O.TBL116FLD009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD010() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C1O.TBL116FLD010Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD010' dans la table 'TBL116C1O' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C1O.TBL116FLD010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD011() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C1O.TBL116FLD011Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD011' dans la table 'TBL116C1O' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C1O.TBL116FLD011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD012() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C1O.TBL116FLD012Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD012' dans la table 'TBL116C1O' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C1O.TBL116FLD012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD013() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C1O.TBL116FLD013Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD013' dans la table 'TBL116C1O' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C1O.TBL116FLD013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD014() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C1O.TBL116FLD014Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD014' dans la table 'TBL116C1O' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C1O.TBL116FLD014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD015() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C1O.TBL116FLD015Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD015' dans la table 'TBL116C1O' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C1O.TBL116FLD015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD016() As Boolean
            Get
                Return CType(Me(Me.tableTBL116C1O.TBL116FLD016Column),Boolean)
            End Get
            Set
                Me(Me.tableTBL116C1O.TBL116FLD016Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD017() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C1O.TBL116FLD017Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD017' dans la table 'TBL116C1O' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C1O.TBL116FLD017Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD018() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C1O.TBL116FLD018Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD018' dans la table 'TBL116C1O' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C1O.TBL116FLD018Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD019() As Boolean
            Get
                Return CType(Me(Me.tableTBL116C1O.TBL116FLD019Column),Boolean)
            End Get
            Set
                Me(Me.tableTBL116C1O.TBL116FLD019Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD020() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C1O.TBL116FLD020Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD020' dans la table 'TBL116C1O' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C1O.TBL116FLD020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD021() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C1O.TBL116FLD021Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD021' dans la table 'TBL116C1O' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C1O.TBL116FLD021Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD022() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C1O.TBL116FLD022Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD022' dans la table 'TBL116C1O' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C1O.TBL116FLD022Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD023() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C1O.TBL116FLD023Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD023' dans la table 'TBL116C1O' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C1O.TBL116FLD023Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD024() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C1O.TBL116FLD024Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD024' dans la table 'TBL116C1O' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C1O.TBL116FLD024Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD025() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C1O.TBL116FLD025Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD025' dans la table 'TBL116C1O' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C1O.TBL116FLD025Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL114Row() As TBL114Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TBL114_TBL116C1O")),TBL114Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TBL114_TBL116C1O"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL116FLD004Null() As Boolean
            Return Me.IsNull(Me.tableTBL116C1O.TBL116FLD004Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL116FLD004Null()
            Me(Me.tableTBL116C1O.TBL116FLD004Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL116FLD005Null() As Boolean
            Return Me.IsNull(Me.tableTBL116C1O.TBL116FLD005Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL116FLD005Null()
            Me(Me.tableTBL116C1O.TBL116FLD005Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL116FLD007Null() As Boolean
            Return Me.IsNull(Me.tableTBL116C1O.TBL116FLD007Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL116FLD007Null()
            Me(Me.tableTBL116C1O.TBL116FLD007Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL116FLD008Null() As Boolean
            Return Me.IsNull(Me.tableTBL116C1O.TBL116FLD008Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL116FLD008Null()
            Me(Me.tableTBL116C1O.TBL116FLD008Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL116FLD009Null() As Boolean
            Return Me.IsNull(Me.tableTBL116C1O.TBL116FLD009Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL116FLD009Null()
            Me(Me.tableTBL116C1O.TBL116FLD009Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
