Option Explicit On

Public NotInheritable Class belvibex_AboutBox

    Private Sub belvibex_AboutBox_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Définit le titre de la boîte de dialogue, qui peut défini par le menu "Propriétés".
        If My.Application.Info.Title <> "" Then Text = My.Application.Info.Title Else Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)

        ' Initialise le texte de la boîte de dialogue "À propos de" à l’exécution de l’application.
        LabelProductName.Text = My.Application.Info.ProductName
        LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        LabelCopyright.Text = My.Application.Info.Copyright
        LabelCompanyName.Text = My.Application.Info.CompanyName

        ' Each of the eight settings is kept only when IsNumeric accepts it, truncated by Int and
        ' stored as a Long. Nb to Nb8 keep the order in which they are later joined into Label1.
        Dim Nb As Long
        Nb = IIf(IsNumeric(My.Settings.BELVIBEX_SIMPLIS_LFMN_Licence_nungs), Int(My.Settings.BELVIBEX_SIMPLIS_LFMN_Licence_nungs), 0)
        Dim Nb2 As Long
        Nb2 = IIf(IsNumeric(My.Settings.BELVIBEX_SIMPLIS_DRVT_Licence_nungs), Int(My.Settings.BELVIBEX_SIMPLIS_DRVT_Licence_nungs), 0)
        Dim Nb3 As Long
        Nb3 = IIf(IsNumeric(My.Settings.BELVIBEX_SIMPLIS_DRVPNR_Licence_nungs), Int(My.Settings.BELVIBEX_SIMPLIS_DRVPNR_Licence_nungs), 0)
        Dim Nb4 As Long
        Nb4 = IIf(IsNumeric(My.Settings.BELVIBEX_SIMPLIS_DPAPSA_Licence_nungs), Int(My.Settings.BELVIBEX_SIMPLIS_DPAPSA_Licence_nungs), 0)
        Dim Nb5 As Long
        Nb5 = IIf(IsNumeric(My.Settings.BELVIBEX_SIMPLIS_DPPRF_Licence_nungs), Int(My.Settings.BELVIBEX_SIMPLIS_DPPRF_Licence_nungs), 0)
        Dim Nb6 As Long
        Nb6 = IIf(IsNumeric(My.Settings.BELVIBEX_SIMPLIR_DTS_Licence_nungs), Int(My.Settings.BELVIBEX_SIMPLIR_DTS_Licence_nungs), 0)
        Dim Nb7 As Long
        Nb7 = IIf(IsNumeric(My.Settings.BELVIBEX_SIMPLTVA_RELDED_Licence_nungs), Int(My.Settings.BELVIBEX_SIMPLTVA_RELDED_Licence_nungs), 0)
        Dim Nb8 As Long
        Nb8 = IIf(IsNumeric(My.Settings.BELVIBEX_SIMPL_CONNECT_Licence_nungs), Int(My.Settings.BELVIBEX_SIMPL_CONNECT_Licence_nungs), 0)

        ' Only values above zero are shifted, each by its own fixed amount, so zero and negative
        ' values show unchanged. For example, a first setting of 5 shows as 924, and a second
        ' setting of 5 shows as -233.
        Nb = IIf(Nb > 0, Nb + 919, Nb)
        Nb2 = IIf(Nb2 > 0, Nb2 - 238, Nb2)
        Nb3 = IIf(Nb3 > 0, Nb3 + 651, Nb3)
        Nb4 = IIf(Nb4 > 0, Nb4 - 717, Nb4)
        Nb5 = IIf(Nb5 > 0, Nb5 + 2012, Nb5)
        Nb6 = IIf(Nb6 > 0, Nb6 - 17, Nb6)
        Nb7 = IIf(Nb7 > 0, Nb7 + 441, Nb7)
        Nb8 = IIf(Nb8 > 0, Nb8 - 494, Nb8)

        ' The eight fields appear in the order Nb to Nb8, so reordering this join changes which
        ' position each setting occupies.
        Label1.Text = Nb.ToString & "-" & Nb2.ToString & "-" & Nb3.ToString & "-" & Nb4.ToString & "-" & Nb5.ToString & "-" & Nb6.ToString & "-" & Nb7.ToString & "-" & Nb8.ToString
    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Close()
    End Sub

    Private Sub LabelCopyright_DoubleClick(sender As Object, e As EventArgs) Handles LabelCopyright.DoubleClick
        ' Process.Start given a folder path opens that folder in the shell's file browser.
        Process.Start(Application.StartupPath)
    End Sub
End Class
