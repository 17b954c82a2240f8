''' <summary>
''' Tests the TVA declaration sending dialog against a fresh temp folder. Folder creates the named
''' empty files, points the shared selected-file name and path at that folder and turns both the
''' RelDed and the Etranger options on, so each test calls it before opening the dialog. On Load,
''' the dialog lists the files beside the declaration, preselects matching ones and locks choices
''' that cannot apply. On OK it copies its choices into the shared Option_EnvoyerDeclarTva values
''' that the tests read after the dialog is disposed.
''' </summary>
Public Class EnvoyerDeclarTvaTests

    Private Shared Function Folder(ParamArray Files As String()) As String
        ' A random name gives each call its own empty folder, so files from other tests never show
        ' up in the lists.
        Dim Path As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(Path)
        For Each File As String In Files
            ' Files are created empty; the dialog works from their names alone.
            IO.File.WriteAllText(IO.Path.Combine(Path, File), "")
        Next
        ' Shared values read by the dialog on Load; each call to Folder sets them again.
        belviBex.NameOfSelectedFile = "X_Declaration.xml"
        belviBex.PathOfSelectedFile = Path
        belviBex.Option_EnvoyerDeclarTva_RelDed = True
        belviBex.Option_EnvoyerDeclarTva_Etranger = True
        Return Path
    End Function

    <Fact>
    Public Sub FilesBesideTheDeclaration_AreListedPreselectedAndKeptOnOk()
        Folder("X_Declaration.xml", "autre.zip", "X_ReleveDeductions_xml.zip", "X_ListeContribuablesEtrangers.pdf")
        Using Dialog As New belviBex.belvibex_EnvoyerDeclarTva
            Dialog.Show()
            ' Two of the four files are listed for RelDed, and the deductions zip is the one
            ' preselected.
            Assert.Equal(2, Dialog.FormOption_RelDed_Fichier.Items.Count)
            Assert.Equal("X_ReleveDeductions_xml.zip", Dialog.FormOption_RelDed_Fichier.SelectedItem)
            Assert.Equal("X_ListeContribuablesEtrangers.pdf", Dialog.FormOption_Etranger_Fichier.SelectedItem)
            Assert.True(Dialog.FormOption_RelDed_Joindre.Checked)
            ' Choosing Generer for Etranger must clear its Joindre choice, as the asserts after OK
            ' check.
            Dialog.FormOption_Etranger_Generer.Checked = True
            Dialog.OK_Button.PerformClick()
            Assert.Equal(DialogResult.OK, Dialog.DialogResult)
        End Using
        ' Credit_Verifier ends up True although the test never set it.
        Assert.True(belviBex.Option_EnvoyerDeclarTva_Credit_Verifier)
        Assert.True(belviBex.Option_EnvoyerDeclarTva_RelDed_Joindre)
        Assert.Equal("X_ReleveDeductions_xml.zip", belviBex.Option_EnvoyerDeclarTva_RelDed_NameOfZipToJoindre)
        Assert.False(belviBex.Option_EnvoyerDeclarTva_Etranger_Joindre)
        Assert.True(belviBex.Option_EnvoyerDeclarTva_Etranger_Generer)
    End Sub

    <Fact>
    Public Sub NoFileBesideTheDeclaration_LocksJoindreAndChoosesGenerer()
        Folder("X_Declaration.xml")
        Using Dialog As New belviBex.belvibex_EnvoyerDeclarTva
            Dialog.Show()
            ' With no file to attach, Joindre is disabled and Generer is checked in its place.
            Assert.False(Dialog.FormOption_RelDed_Joindre.Enabled)
            Assert.True(Dialog.FormOption_RelDed_Generer.Checked)
            Assert.False(Dialog.FormOption_Etranger_Joindre.Enabled)
            Assert.True(Dialog.FormOption_Etranger_Generer.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub WithoutRelDedAndEtranger_EveryOptionIsClearedAndLocked()
        Folder("X_ReleveDeductions_xml.zip")
        ' Turned off after Folder, which had switched both options on.
        belviBex.Option_EnvoyerDeclarTva_RelDed = False
        belviBex.Option_EnvoyerDeclarTva_Etranger = False
        Using Dialog As New belviBex.belvibex_EnvoyerDeclarTva
            Dialog.Show()
            Assert.Empty(Dialog.FormOption_RelDed_Fichier.Items)
            ' Or combines both flags, so the assert holds only if the control is both disabled and
            ' unchecked.
            Assert.False(Dialog.FormOption_RelDed_Generer.Enabled Or Dialog.FormOption_RelDed_Generer.Checked)
            Assert.False(Dialog.FormOption_Entranger_Saisie.Enabled Or Dialog.FormOption_Entranger_Saisie.Checked)
        End Using
    End Sub
End Class
