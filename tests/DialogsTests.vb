''' <summary>
''' Checks the program's small windows and the link helper, most of them by opening the form in the
''' test process and reading its controls. The start test instead runs the built program under mono
''' as a separate process and only requires exit code 0 within a minute. The about box test sets two
''' stored licence counts and sets both back to "0" in Finally, so later tests never see the changed
''' counts even if an assert fails.
''' </summary>
Public Class DialogsTests

    <Fact>
    Public Sub Start_ShowsSplashThenTheNamedFormAndEndsWithIt()
        ' The wait window closes itself, so the whole start runs without a click.
        Dim Start As New ProcessStartInfo("mono", "belviBex.exe wait") With {.UseShellExecute = False, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory}
        Using Program As Process = Process.Start(Start)
            Assert.True(Program.WaitForExit(60000))
            Assert.Equal(0, Program.ExitCode)
        End Using
    End Sub

    <Fact>
    Public Sub AboutBox_ShowsTheLicenceCodeLineOfTheStoredCounts()
        belviBex.My.Settings.BELVIBEX_SIMPLIS_LFMN_Licence_nungs = "5"
        belviBex.My.Settings.BELVIBEX_SIMPLIS_DRVT_Licence_nungs = "100"
        Try
            Using Box As New belviBex.belvibex_AboutBox
                Box.Show()
                ' The whole code line is built from the two counts set above.
                Assert.Equal("924--138-0-0-0-0-0-0", Box.Label1.Text)
            End Using
        Finally
            belviBex.My.Settings.BELVIBEX_SIMPLIS_LFMN_Licence_nungs = "0"
            belviBex.My.Settings.BELVIBEX_SIMPLIS_DRVT_Licence_nungs = "0"
        End Try
    End Sub

    <Fact>
    Public Sub Help_ShowsTheTopicOfTheSelection()
        Using Help As New belviBex.belvibex_Help
            Help.Show()
            Assert.StartsWith("Introduction", Help.RichTextBox1.Text)
            ' Selecting index 2 replaces the text with the matching topic.
            Help.ListBox1.SelectedIndex = 2
            Assert.StartsWith("Installation d'une Licence", Help.RichTextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Wait_ClosesItselfWhenTheBarIsFull()
        Dim Wait As New belviBex.belvibex_wait
        Wait.Show()
        Dim Limit As Date = Now.AddSeconds(10)
        ' DoEvents lets the window's own timer run, since nothing else processes messages here;
        ' the wait is capped at ten seconds.
        Do While Not Wait.IsDisposed AndAlso Now < Limit
            Application.DoEvents()
        Loop
        Assert.True(Wait.IsDisposed)
    End Sub

    <Fact>
    Public Sub TesterIfIce_ShowsSearchLinkAndAtLeastTenSeconds()
        Using Dialog As New belviBex.belvibex_Tester_IF_ICE
            Dialog.Show()
            Assert.Equal(belviBex.Simpl_Connect_Link("RECHERCHEENTREPRISE", ""), Dialog.LinkLabel1.Text)
            ' With no work measured, the estimate shows its ten-second minimum.
            Assert.Equal("Temps estimé : 00:00:10", Dialog.EstimatedTime.Text)
            Dialog.OK_Button.PerformClick()
            Assert.Equal(DialogResult.OK, Dialog.DialogResult)
        End Using
    End Sub

    <Fact>
    Public Sub SimplConnectLink_GivesFixedLinksAndFallback()
        Assert.Equal("https://tva.tax.gov.ma/tva/#/login", belviBex.Simpl_Connect_Link("TVA", "IN"))
        ' An unknown name such as "XYZ" falls back to the general teleservices page.
        Assert.Equal("https://portail.tax.gov.ma/wps/portal/DGI/Teleservices", belviBex.Simpl_Connect_Link("XYZ", "IN"))
    End Sub
End Class
