''' <summary>
''' Exercises the licence management window against the user settings and the machine id file. Keys
''' are shown from settings, and typed keys are trimmed and written back at once. Activating an
''' unvalidated key is refused, the key turns red and its counter drops to "0". The form closes
''' itself when the sessions service or the machine id is missing. The constructor resets the
''' settings and writes a fixed id, so each test starts from default keys and sets anything else
''' before it creates the form.
''' </summary>
Public Class LicencesTests

    Public Sub New()
        belviBex.My.MySettings.Default.Reset()
        MachineId("LIC-0001")
    End Sub

    <Fact>
    Public Sub GestionLicences_ShowsKeysRefusesActivationTrimsAndCloses()
        belviBex.My.MySettings.Default.BELVIBEX_SIMPLIS_LFMN_Licence = "LFMN-1234"
        Using Form As New belvibex_Gestion_Licences
            Messages(Sub() Form.Show())
            Assert.Equal("LFMN-1234", Form.TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.Text)
            Assert.Equal("Activer", Form.ButtonSave_BELVIBEX_SIMPLIS_LFMN_Licence.Text)

            ' The form strips the spaces as soon as the text changes, and the setting follows
            ' without any save click.
            Form.TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.Text = "  DRVT-5678 "
            Assert.Equal("DRVT-5678", Form.TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.Text)
            Assert.Equal("DRVT-5678", belviBex.My.MySettings.Default.BELVIBEX_SIMPLIS_DRVT_Licence)
            Assert.True(Form.ButtonSave_BELVIBEX_SIMPLIS_DRVT_Licence.Enabled)

            ' Only the last dialog text is checked, so boxes shown before the refusal do not
            ' affect the result.
            Dim Said = Messages(Sub() Form.ButtonSave_BELVIBEX_SIMPLIS_DRVT_Licence.PerformClick())
            Assert.StartsWith("Licence non valide.", Said.Last)
            Assert.Equal(Drawing.Color.Red, Form.TextBox_BELVIBEX_SIMPLIS_DRVT_Licence.ForeColor)
            Assert.Equal("0", belviBex.My.MySettings.Default.BELVIBEX_SIMPLIS_DRVT_Licence_nungs)

            Form.Button_Fermer.PerformClick()
            Assert.False(Form.Visible)
        End Using
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub StoredKey_IsNotActivatedOnlineNorOffline(ByVal Online As Boolean)
        ' The test runs once with the connection flag on and once with it off. In both runs, a key
        ' already in settings with counter "7" stays editable and still offers Activer.
        belviBex.My.MySettings.Default.belvibex_connexion_v_go = Online
        belviBex.My.MySettings.Default.BELVIBEX_SIMPLIR_DTS_Licence = "DTS-1234"
        belviBex.My.MySettings.Default.BELVIBEX_SIMPLIR_DTS_Licence_nungs = "7"
        Using Form As New belvibex_Gestion_Licences
            Messages(Sub() Form.Show())
            Assert.False(Form.TextBox_BELVIBEX_SIMPLIR_DTS_Licence.ReadOnly)
            Assert.True(Form.ButtonSave_BELVIBEX_SIMPLIR_DTS_Licence.Enabled)
            Assert.Equal("Activer", Form.ButtonSave_BELVIBEX_SIMPLIR_DTS_Licence.Text)
        End Using
    End Sub

    <Fact>
    Public Sub WithoutService_ActiverAsksToConnectAndCloses()
        ' The sessions service address points at a local port that the test does not serve, so
        ' activation cannot reach it.
        belviBex.My.MySettings.Default("belviBex_ma_belvibex_www_belvibex_sessions") = "http://127.0.0.1:9/belvibex_sessions"
        Using Form As New belvibex_Gestion_Licences
            Messages(Sub() Form.Show())
            Form.TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.Text = "LFMN-1234"
            Dim Said = Messages(Sub() Form.ButtonSave_BELVIBEX_SIMPLIS_LFMN_Licence.PerformClick())
            Assert.Equal({"Connectez-vous à internet pour gérer les licences."}, Said)
            Assert.False(Form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub TypedKeyAndDefaults_AreSavedWhenTheProgramEnds()
        ' Every user.config under local application data is deleted and the settings are reloaded,
        ' so only what this test types can reach the file.
        For Each Stored In IO.Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "user.config", IO.SearchOption.AllDirectories)
            IO.File.Delete(Stored)
        Next
        belviBex.My.MySettings.Default.Reload()
        Using Form As New belvibex_Gestion_Licences
            Messages(Sub() Form.Show())
            Form.TextBox_BELVIBEX_SIMPLIS_LFMN_Licence.Text = "K-LFMN-7"
        End Using
        ' OnShutdown is protected, so it is called by reflection, as the program end would call
        ' it. A new MySettings instance then reads back the saved typed key and the default
        ' counter.
        GetType(ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnShutdown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(belviBex.My.MyProject.Application, Nothing)
        Dim Read As New belviBex.My.MySettings
        Assert.Equal("K-LFMN-7", Read.BELVIBEX_SIMPLIS_LFMN_Licence)
        Assert.Equal("0", Read.BELVIBEX_SIMPLIS_DPAPSA_Licence_nungs)
    End Sub

    <Fact>
    Public Sub WithoutMachineId_LicencesAreNotSupportedAndFormCloses()
        ' Passing Nothing deletes the configuration file, so the form has no machine id to read.
        MachineId(Nothing)
        Using Form As New belvibex_Gestion_Licences
            Dim Said = Messages(Sub() Form.Show())
            Assert.StartsWith("Les licences belviBex ne sont pas supportées", Said.Last)
            Assert.False(Form.Visible)
        End Using
    End Sub
End Class
