''' <summary>
''' Displays RTF help pages from the belvibex_Help folder beside the executable. It opens on page 0.
''' </summary>
Public Class belvibex_Help

    Private Sub belvibex_Help_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        RichTextBox1.LoadFile(IO.Path.Combine(Application.StartupPath, "belvibex_Help", "belvibex_Help_0.rtf"))
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        ' The file number is the selected list index, so the list order must match the numbered
        ' RTF files.
        RichTextBox1.LoadFile(IO.Path.Combine(Application.StartupPath, "belvibex_Help", "belvibex_Help_" & ListBox1.SelectedIndex.ToString & ".rtf"))
    End Sub
End Class
