Public Class belvibex_simpl_Popup
    Private Sub belvibex_simpl_Popup_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' WebBrowser2 is Shared, so it holds the most recently created popup's browser.
        belvibex_simpl_Popup.WebBrowser2.Navigate(belvibex_Public.SimplConnect_Popup_Url)
        Me.WindowState = FormWindowState.Maximized
    End Sub
End Class
