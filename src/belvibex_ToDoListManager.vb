Partial Class belvibex_ToDoListManager
    Inherits System.Windows.Forms.Form

    ' récupère l'heure du serveur SQL
    Private Function NowFromServer() As Object
        Try
            ' Reads column 1 of the first row from the adapter's GetData. Any failure, such as a
            ' connection error or an empty result, falls through to the local clock.
            Return TBL000TableAdapter.GetData.Item(0).Item(1)
        Catch ex As Exception
            ' This is the local machine's time, which can differ from the server's. The function
            ' returns Object either way, so callers must not assume the server column's type.
            Return Now
        End Try
    End Function
    ' récupère l'utilisatyeur Windows (dans le cas d'un utilisateur avec un profil itinérant
    Private Function UserFromLocal() As Object
        Try
            ' Any exception returns an empty string instead of propagating, so callers must cope
            ' with a blank user name.
            Return System.Environment.UserName
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Private Sub belvibex_ToDoListManager_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' on redimensionne suivant l'écran
        belvibex_ToDoListManager_Redimensionner()
    End Sub

End Class
