Partial Public Class BELVIBEXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBL105Row
        Inherits Global.System.Data.DataRow
        
        Private tableTBL105 As TBL105DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL105FLD012Null() As Boolean
            Return Me.IsNull(Me.tableTBL105.TBL105FLD012Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL105FLD012Null()
            Me(Me.tableTBL105.TBL105FLD012Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL105FLD013Null() As Boolean
            Return Me.IsNull(Me.tableTBL105.TBL105FLD013Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL105FLD013Null()
            Me(Me.tableTBL105.TBL105FLD013Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL105FLD014Null() As Boolean
            Return Me.IsNull(Me.tableTBL105.TBL105FLD014Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL105FLD014Null()
            Me(Me.tableTBL105.TBL105FLD014Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTBL106Rows() As TBL106Row()
            If (Me.Table.ChildRelations("FK_TBL105_TBL106") Is Nothing) Then
                Return New TBL106Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TBL105_TBL106")),TBL106Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBL114Row
        Inherits Global.System.Data.DataRow
        
        Private tableTBL114 As TBL114DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBL114 = CType(Me.Table,TBL114DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL114FLD001() As Integer
            Get
                Return CType(Me(Me.tableTBL114.TBL114FLD001Column),Integer)
            End Get
            Set
                Me(Me.tableTBL114.TBL114FLD001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL114FLD002() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL114.TBL114FLD002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL114FLD002' dans la table 'TBL114' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL114.TBL114FLD002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL114FLD003() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL114.TBL114FLD003Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL114FLD003' dans la table 'TBL114' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL114.TBL114FLD003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL114FLD004() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBL114.TBL114FLD004Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL114FLD004' dans la table 'TBL114' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL114.TBL114FLD004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL114FLD005() As Boolean
            Get
                Return CType(Me(Me.tableTBL114.TBL114FLD005Column),Boolean)
            End Get
            Set
                Me(Me.tableTBL114.TBL114FLD005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL114FLD006() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL114.TBL114FLD006Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL114FLD006' dans la table 'TBL114' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL114.TBL114FLD006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL114FLD007() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBL114.TBL114FLD007Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL114FLD007' dans la table 'TBL114' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL114.TBL114FLD007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL114FLD002Null() As Boolean
            Return Me.IsNull(Me.tableTBL114.TBL114FLD002Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL114FLD002Null()
            Me(Me.tableTBL114.TBL114FLD002Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL114FLD003Null() As Boolean
            Return Me.IsNull(Me.tableTBL114.TBL114FLD003Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL114FLD003Null()
            Me(Me.tableTBL114.TBL114FLD003Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL114FLD004Null() As Boolean
            Return Me.IsNull(Me.tableTBL114.TBL114FLD004Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL114FLD004Null()
            Me(Me.tableTBL114.TBL114FLD004Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL114FLD006Null() As Boolean
            Return Me.IsNull(Me.tableTBL114.TBL114FLD006Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL114FLD006Null()
            Me(Me.tableTBL114.TBL114FLD006Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTBL114FLD007Null() As Boolean
            Return Me.IsNull(Me.tableTBL114.TBL114FLD007Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTBL114FLD007Null()
            Me(Me.tableTBL114.TBL114FLD007Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTBL116C5CRows() As TBL116C5CRow()
            If (Me.Table.ChildRelations("FK_TBL114_TBL116C5C") Is Nothing) Then
                Return New TBL116C5CRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TBL114_TBL116C5C")),TBL116C5CRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTBL116C9CRows() As TBL116C9CRow()
            If (Me.Table.ChildRelations("FK_TBL114_TBL116C9C") Is Nothing) Then
                Return New TBL116C9CRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TBL114_TBL116C9C")),TBL116C9CRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTBL116C4CRows() As TBL116C4CRow()
            If (Me.Table.ChildRelations("FK_TBL114_TBL116C4C") Is Nothing) Then
                Return New TBL116C4CRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TBL114_TBL116C4C")),TBL116C4CRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTBL116C3CRows() As TBL116C3CRow()
            If (Me.Table.ChildRelations("FK_TBL114_TBL116C3C") Is Nothing) Then
                Return New TBL116C3CRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TBL114_TBL116C3C")),TBL116C3CRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTBL116C2CRows() As TBL116C2CRow()
            If (Me.Table.ChildRelations("FK_TBL114_TBL116C2C") Is Nothing) Then
                Return New TBL116C2CRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TBL114_TBL116C2C")),TBL116C2CRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTBL116C1CRows() As TBL116C1CRow()
            If (Me.Table.ChildRelations("FK_TBL114_TBL116C1C") Is Nothing) Then
                Return New TBL116C1CRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TBL114_TBL116C1C")),TBL116C1CRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTBL116C5ORows() As TBL116C5ORow()
            If (Me.Table.ChildRelations("FK_TBL114_TBL116C5O") Is Nothing) Then
                Return New TBL116C5ORow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TBL114_TBL116C5O")),TBL116C5ORow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTBL116C9ORows() As TBL116C9ORow()
            If (Me.Table.ChildRelations("FK_TBL114_TBL116C9O") Is Nothing) Then
                Return New TBL116C9ORow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TBL114_TBL116C9O")),TBL116C9ORow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTBL116C4ORows() As TBL116C4ORow()
            If (Me.Table.ChildRelations("FK_TBL114_TBL116C4O") Is Nothing) Then
                Return New TBL116C4ORow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TBL114_TBL116C4O")),TBL116C4ORow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTBL116C3ORows() As TBL116C3ORow()
            If (Me.Table.ChildRelations("FK_TBL114_TBL116C3O") Is Nothing) Then
                Return New TBL116C3ORow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TBL114_TBL116C3O")),TBL116C3ORow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTBL116C2ORows() As TBL116C2ORow()
            If (Me.Table.ChildRelations("FK_TBL114_TBL116C2O") Is Nothing) Then
                Return New TBL116C2ORow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TBL114_TBL116C2O")),TBL116C2ORow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTBL116C1ORows() As TBL116C1ORow()
            If (Me.Table.ChildRelations("FK_TBL114_TBL116C1O") Is Nothing) Then
                Return New TBL116C1ORow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TBL114_TBL116C1O")),TBL116C1ORow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTBL116Rows() As TBL116Row()
            If (Me.Table.ChildRelations("FK_TBL114_TBL116") Is Nothing) Then
                Return New TBL116Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TBL114_TBL116")),TBL116Row())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBL116Row
        Inherits Global.System.Data.DataRow
        
        Private tableTBL116 As TBL116DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBL116 = CType(Me.Table,TBL116DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD001() As Integer
            Get
                Return CType(Me(Me.tableTBL116.TBL116FLD001Column),Integer)
            End Get
            Set
                Me(Me.tableTBL116.TBL116FLD001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD002() As Integer
            Get
                Return CType(Me(Me.tableTBL116.TBL116FLD002Column),Integer)
            End Get
            Set
                Me(Me.tableTBL116.TBL116FLD002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD003() As Integer
            Get
                Return CType(Me(Me.tableTBL116.TBL116FLD003Column),Integer)
            End Get
            Set
                Me(Me.tableTBL116.TBL116FLD003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD004() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBL116.TBL116FLD004Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD004' dans la table 'TBL116' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116.TBL116FLD004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD005() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBL116.TBL116FLD005Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD005' dans la table 'TBL116' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116.TBL116FLD005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD006() As String
            Get
                Return CType(Me(Me.tableTBL116.TBL116FLD006Column),String)
            End Get
            Set
                Me(Me.tableTBL116.TBL116FLD006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD007() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL116.TBL116FLD007Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD007' dans la table 'TBL116' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116.TBL116FLD007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD008() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBL116.TBL116FLD008Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD008' dans la table 'TBL116' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116.TBL116FLD008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD009() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBL116.TBL116FLD009Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD009' dans la table 'TBL116' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116.TBL116FLD009Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD010() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBL116.TBL116FLD010Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD010' dans la table 'TBL116' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116.TBL116FLD010Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD011() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBL116.TBL116FLD011Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD011' dans la table 'TBL116' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116.TBL116FLD011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD012() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBL116.TBL116FLD012Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD012' dans la table 'TBL116' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116.TBL116FLD012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD013() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBL116.TBL116FLD013Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD013' dans la table 'TBL116' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116.TBL116FLD013Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD014() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBL116.TBL116FLD014Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD014' dans la table 'TBL116' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116.TBL116FLD014Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD015() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBL116.TBL116FLD015Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TBL116FLD015' dans la table 'TBL116' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBL116.TBL116FLD015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBL116FLD016() As Boolean
            Get
                Return CType(Me(Me.tableTBL116.TBL116FLD016Column),Boolean)
            End Get
            Set
                Me(Me.tableTBL116.TBL116FLD016Column) = value
            End Set
        End Property
        
    End Class
    
End Class
