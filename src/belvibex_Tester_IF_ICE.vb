''' <summary>
''' A dialog that closes with OK or Cancel. On load it shows a link from
''' belvibex_Public.Simpl_Connect_Link and an estimated duration. Clicking the link starts its text
''' as a process.
''' </summary>
Public Class belvibex_Tester_IF_ICE
    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start(LinkLabel1.Text)
    End Sub

    Private Sub belvibex_Tester_IF_ICE_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LinkLabel1.Text = belvibex_Public.Simpl_Connect_Link("RECHERCHEENTREPRISE", "")
        ' The seconds are NbresLignes times xxx, rounded and at least 10. They are added to
        ' midnight and shown as a time, so 125 gives 00:02:05.
        EstimatedTime.Text = "Temps estimé : " + Format(DateAdd("s", Math.Max(10, Math.Round(belvibex_Public.NbresLignes * belviBex.belvibex_Public.xxx, 0)), "00:00:00"), "HH:mm:ss")
    End Sub
End Class
