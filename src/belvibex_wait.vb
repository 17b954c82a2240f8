''' <summary>
''' Progress form that starts its timer on load, advances the bar by one each tick, and closes once
''' the bar reaches its maximum.
''' </summary>
Public Class belvibex_wait

    Private Sub belvibex_wait_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Timer1.Enabled = True

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ProgressBar1.Increment(1)
        If ProgressBar1.Value = ProgressBar1.Maximum Then Me.Close()

    End Sub

End Class
