Public NotInheritable Class belvibex_SplashScreen

    Private Sub belvibex_SplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Set up the dialog text at runtime according to the application's assembly information.
        Copyright.Text = My.Application.Info.Copyright
    End Sub
End Class
