''' <summary>
''' When the form loads, it navigates WebBrowser2 to belvibex_Public.SimplConnect_Popup_Url and
''' maximizes the window.
''' </summary>
Public Class belvibex_simpl_Popup
    Private Sub belvibex_simpl_Popup_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.WebBrowser2.Navigate(belvibex_Public.SimplConnect_Popup_Url)
        Me.WindowState = FormWindowState.Maximized
    End Sub
End Class
