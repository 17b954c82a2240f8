Partial Public Class BELVIBEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBL116C3CRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL116FLD025Null() As Boolean
            Return Me.IsNull(Me.tableTBL116C3C.TBL116FLD025Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL116FLD025Null()
            Me(Me.tableTBL116C3C.TBL116FLD025Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBL116C4CRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBL116C4C As TBL116C4CDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBL116C4C = CType(Me.Table,TBL116C4CDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD001() As Integer
            Get
                Return CType(Me(Me.tableTBL116C4C.TBL116FLD001Column),Integer)
            End Get
            Set
                Me(Me.tableTBL116C4C.TBL116FLD001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD002() As Integer
            Get
                Return CType(Me(Me.tableTBL116C4C.TBL116FLD002Column),Integer)
            End Get
            Set
                Me(Me.tableTBL116C4C.TBL116FLD002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD003() As Integer
            Get
                Return CType(Me(Me.tableTBL116C4C.TBL116FLD003Column),Integer)
            End Get
            Set
                Me(Me.tableTBL116C4C.TBL116FLD003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD004() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C4C.TBL116FLD004Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD004' dans la table 'TBL116C4C' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C4C.TBL116FLD004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD005() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C4C.TBL116FLD005Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD005' dans la table 'TBL116C4C' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C4C.TBL116FLD005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD006() As String
            Get
                Return CType(Me(Me.tableTBL116C4C.TBL116FLD006Column),String)
            End Get
            Set
                Me(Me.tableTBL116C4C.TBL116FLD006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD007() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C4C.TBL116FLD007Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD007' dans la table 'TBL116C4C' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C4C.TBL116FLD007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD008() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C4C.TBL116FLD008Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD008' dans la table 'TBL116C4C' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C4C.TBL116FLD008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD009() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C4C.TBL116FLD009Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD009' dans la table 'TBL116C4C' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C4C.TBL116FLD009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD010() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C4C.TBL116FLD010Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD010' dans la table 'TBL116C4C' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C4C.TBL116FLD010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD011() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C4C.TBL116FLD011Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD011' dans la table 'TBL116C4C' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C4C.TBL116FLD011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD012() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C4C.TBL116FLD012Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD012' dans la table 'TBL116C4C' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C4C.TBL116FLD012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD013() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C4C.TBL116FLD013Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD013' dans la table 'TBL116C4C' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C4C.TBL116FLD013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD014() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C4C.TBL116FLD014Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD014' dans la table 'TBL116C4C' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C4C.TBL116FLD014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD015() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C4C.TBL116FLD015Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD015' dans la table 'TBL116C4C' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C4C.TBL116FLD015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD016() As Boolean
            Get
                Return CType(Me(Me.tableTBL116C4C.TBL116FLD016Column),Boolean)
            End Get
            Set
                Me(Me.tableTBL116C4C.TBL116FLD016Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD017() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C4C.TBL116FLD017Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD017' dans la table 'TBL116C4C' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C4C.TBL116FLD017Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD018() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C4C.TBL116FLD018Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD018' dans la table 'TBL116C4C' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C4C.TBL116FLD018Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD019() As Boolean
            Get
                Return CType(Me(Me.tableTBL116C4C.TBL116FLD019Column),Boolean)
            End Get
            Set
                Me(Me.tableTBL116C4C.TBL116FLD019Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD020() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C4C.TBL116FLD020Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD020' dans la table 'TBL116C4C' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C4C.TBL116FLD020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD021() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C4C.TBL116FLD021Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD021' dans la table 'TBL116C4C' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C4C.TBL116FLD021Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD022() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C4C.TBL116FLD022Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD022' dans la table 'TBL116C4C' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C4C.TBL116FLD022Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD023() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C4C.TBL116FLD023Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD023' dans la table 'TBL116C4C' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C4C.TBL116FLD023Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD024() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C4C.TBL116FLD024Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD024' dans la table 'TBL116C4C' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C4C.TBL116FLD024Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD025() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBL116C4C.TBL116FLD025Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD025' dans la table 'TBL116C4C' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116C4C.TBL116FLD025Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL114Row() As TBL114Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TBL114_TBL116C4C")),TBL114Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TBL114_TBL116C4C"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL116FLD004Null() As Boolean
            Return Me.IsNull(Me.tableTBL116C4C.TBL116FLD004Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL116FLD004Null()
            Me(Me.tableTBL116C4C.TBL116FLD004Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL116FLD005Null() As Boolean
            Return Me.IsNull(Me.tableTBL116C4C.TBL116FLD005Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL116FLD005Null()
            Me(Me.tableTBL116C4C.TBL116FLD005Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL116FLD007Null() As Boolean
            Return Me.IsNull(Me.tableTBL116C4C.TBL116FLD007Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL116FLD007Null()
            Me(Me.tableTBL116C4C.TBL116FLD007Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL116FLD008Null() As Boolean
            Return Me.IsNull(Me.tableTBL116C4C.TBL116FLD008Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL116FLD008Null()
            Me(Me.tableTBL116C4C.TBL116FLD008Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL116FLD009Null() As Boolean
            Return Me.IsNull(Me.tableTBL116C4C.TBL116FLD009Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL116FLD009Null()
            Me(Me.tableTBL116C4C.TBL116FLD009Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL116FLD010Null() As Boolean
            Return Me.IsNull(Me.tableTBL116C4C.TBL116FLD010Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL116FLD010Null()
            Me(Me.tableTBL116C4C.TBL116FLD010Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL116FLD011Null() As Boolean
            Return Me.IsNull(Me.tableTBL116C4C.TBL116FLD011Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL116FLD011Null()
            Me(Me.tableTBL116C4C.TBL116FLD011Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL116FLD012Null() As Boolean
            Return Me.IsNull(Me.tableTBL116C4C.TBL116FLD012Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL116FLD012Null()
            Me(Me.tableTBL116C4C.TBL116FLD012Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL116FLD013Null() As Boolean
            Return Me.IsNull(Me.tableTBL116C4C.TBL116FLD013Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL116FLD013Null()
            Me(Me.tableTBL116C4C.TBL116FLD013Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL116FLD014Null() As Boolean
            Return Me.IsNull(Me.tableTBL116C4C.TBL116FLD014Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL116FLD014Null()
            Me(Me.tableTBL116C4C.TBL116FLD014Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL116FLD015Null() As Boolean
            Return Me.IsNull(Me.tableTBL116C4C.TBL116FLD015Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL116FLD015Null()
            Me(Me.tableTBL116C4C.TBL116FLD015Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL116FLD017Null() As Boolean
            Return Me.IsNull(Me.tableTBL116C4C.TBL116FLD017Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL116FLD017Null()
            Me(Me.tableTBL116C4C.TBL116FLD017Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL116FLD018Null() As Boolean
            Return Me.IsNull(Me.tableTBL116C4C.TBL116FLD018Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL116FLD018Null()
            Me(Me.tableTBL116C4C.TBL116FLD018Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL116FLD020Null() As Boolean
            Return Me.IsNull(Me.tableTBL116C4C.TBL116FLD020Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL116FLD020Null()
            Me(Me.tableTBL116C4C.TBL116FLD020Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL116FLD021Null() As Boolean
            Return Me.IsNull(Me.tableTBL116C4C.TBL116FLD021Column)
        End Function
        
    End Class
    
End Class
