''' <summary>
''' Drives the taxpayers form end to end through its XML file: each test writes a known file, opens
''' the form, acts through the grid and the navigator buttons, then reads the file back with a plain
''' DataSet to see what was stored. The shared flag belviBex.IsDatasetModified_Contribuables ties
''' the steps together: it is cleared before opening, must turn on after an edit and off after a
''' save. Messages wraps opening and closing, which can raise message boxes. Opened has to run
''' before any test that relies on its two rows, while the tests that need other rows write the file
''' themselves.
''' </summary>
Public Class ContribuablesTests

    Private Const Dossiers As String = "C:\Users\Public\belviBex\Dossiers\"

    ''' <summary>
    ''' Writes the taxpayers file with "00123" (no company name, folder "BelviBex") and "456"
    ''' (folder "/data/decl"), both without password, then opens the form as the start does
    ''' (its Load's machine id lookup shows a message box under Mono).
    ''' </summary>
    Private Shared Function Opened() As belviBex.belvibex_Contribuables
        Dim Data As New belviBex.Contribuales
        Dim Table As DataTable = Data.Tables("Contribuables")
        ' Rows.Add fills the leading columns in order and returns the new row, so the folder is
        ' set in the same statement; the leading zeros and the empty third value are what the save
        ' test expects the form to rewrite.
        Table.Rows.Add("00123", "Personne Physique", "", "Alami", "Sara")("Repertoire") = "BelviBex"
        Table.Rows.Add("456", "Personne Morale", "Atlas SARL")("Repertoire") = "/data/decl"
        ' Overwrites the file the form loads, so every test that calls this starts from exactly
        ' these two rows.
        Data.WriteXml(belviBex.xlmDataBaseData_Contribuables)
        ' Cleared so that later asserts see only the changes made through the form.
        belviBex.IsDatasetModified_Contribuables = False
        ' A disposed default instance is replaced on the next access, so each call gets a fresh
        ' form.
        Dim Form = belviBex.My.MyProject.Forms.belvibex_Contribuables
        Messages(Sub() Form.Show())
        Return Form
    End Function

    Private Shared Function Saved() As DataTable
        Dim Data As New DataSet
        ' Read without the form's typed dataset, so values come back as stored, for example the
        ' encrypted password.
        Data.ReadXml(belviBex.xlmDataBaseData_Contribuables)
        Return Data.Tables("Contribuables")
    End Function

    <Fact>
    Public Sub Open_ShowsTheRowsOfTheFile()
        Using Form = Opened()
            Assert.Equal(2, Form.ContribuablesBindingSource.Count)
            Assert.Equal("00123", Form.DataGridView1.Rows(0).Cells("IFNumDataGridViewTextBoxColumn1").Value)
            ' The password column must be the masked column type, not a plain text column.
            Assert.IsType(Of belviBex.DataGridViewPasswordTextBoxColumn)(Form.DataGridView1.Columns("PasswordDataGridViewTextBoxColumn1"))
        End Using
    End Sub

    <Fact>
    Public Sub Save_AppliesTheRulesAndWritesFoldersAndCfg()
        Using Form = Opened()
            ' A single grid cell edit is enough to raise the modified flag.
            Form.DataGridView1.Rows(0).Cells("PasswordDataGridViewTextBoxColumn1").Value = "secret"
            Assert.True(belviBex.IsDatasetModified_Contribuables)
            ' A folder given with an IF that is not a number: no IF folder to hold its cfg, the rest is saved.
            Form.Contribuables.Contribuables.Rows.Add("0AB", "Personne Physique", "Autre")("Repertoire") = "/data/autre"
            ' Save rewrites the rows: "00123" becomes "123", the empty company name is built from
            ' the last and first names as "Alami Sara", and the password is encrypted in the file
            ' while the grid keeps the typed text.
            Form.BindingNavigatorSave.PerformClick()
            Assert.False(belviBex.IsDatasetModified_Contribuables)
            Assert.Equal("secret", Form.DataGridView1.Rows(0).Cells("PasswordDataGridViewTextBoxColumn1").Value)
        End Using
        ' The row whose IF is not a number is still stored; only its cfg is left out.
        Assert.Single(Saved.Select("IF_Num = '0AB'"))
        Dim First = Saved.Select("IF_Num = '123'").Single
        Assert.Equal("Alami Sara", First("RaisonSociale"))
        Assert.NotEqual("secret", First("Password"))
        ' The folder "BelviBex" comes back lower-cased as "belvibex", while "/data/decl" gains a
        ' trailing backslash, so the two kinds of value are written differently.
        Assert.Equal("belvibex", File.ReadAllText(Dossiers & "IF_123\Parameters\fullpath_belvibex_declaration.cfg"))
        Assert.Equal("/data/decl\", File.ReadAllText(Dossiers & "IF_456\Parameters\fullpath_belvibex_declaration.cfg"))
        ' Saving also creates the four working subfolders under IF_456.
        Assert.True({"Parameters", "Declarations", "Reporting", "Recents"}.All(Function(D) Directory.Exists(Dossiers & "IF_456\" & D)))
    End Sub

    <Fact>
    Public Sub Password_IsEncryptedInTheFileAndDecryptedOnOpen()
        Using Form = Opened()
            Form.DataGridView1.Rows(1).Cells("PasswordDataGridViewTextBoxColumn1").Value = "motdepasse"
            Form.BindingNavigatorSave.PerformClick()
        End Using
        ' The typed password must not appear anywhere in the saved XML text.
        Assert.DoesNotContain("motdepasse", File.ReadAllText(belviBex.xlmDataBaseData_Contribuables))
        ' The file just written is read again (Opened() would rewrite it).
        Dim Form2 = belviBex.My.MyProject.Forms.belvibex_Contribuables
        Messages(Sub() Form2.Show())
        Using Form2
            ' Loading decrypts the stored value, so the second row shows the typed password again.
            Assert.Equal("motdepasse", Form2.DataGridView1.Rows(1).Cells("PasswordDataGridViewTextBoxColumn1").Value)
        End Using
    End Sub

    <Fact>
    Public Sub Delete_RemovesTheRowFromTheSavedFile()
        Using Form = Opened()
            ' Delete acts on the current row, so a cell of row 0 is selected first.
            Form.DataGridView1.CurrentCell = Form.DataGridView1.Rows(0).Cells(1)
            Form.BindingNavigatorDeleteItem.PerformClick()
            Assert.True(belviBex.IsDatasetModified_Contribuables)
            Form.BindingNavigatorSave.PerformClick()
        End Using
        Assert.Equal({"456"}, Saved.Rows.Cast(Of DataRow).Select(Function(R) R("IF_Num").ToString))
    End Sub

    <Fact>
    Public Sub NewTaxpayerTypedInTheNewRow_AndADeletedOne_AreSavedWithoutAnEmptyRecord()
        Using Form = Opened()
            Dim Grid = Form.DataGridView1
            Grid.Focus()
            ' Row 1 ("456") is deleted first, which moves the grid's new row up to index 1.
            Grid.CurrentCell = Grid.Rows(1).Cells(1)
            Form.BindingNavigatorDeleteItem.PerformClick()
            Grid.CurrentCell = Grid.Rows(Grid.NewRowIndex).Cells("IFNumDataGridViewTextBoxColumn1")
            Grid.BeginEdit(True)
            Grid.EditingControl.Text = "789"
            ' Moving the current cell away commits the typed row, and the save must not keep an
            ' empty record left by the new-row placeholder.
            Grid.CurrentCell = Grid.Rows(0).Cells(1)
            Form.BindingNavigatorSave.PerformClick()
        End Using
        ' "123" comes from "00123" after the save, and "789" from the typed row.
        Assert.Equal({"123", "789"}, Saved.Rows.Cast(Of DataRow).Select(Function(R) R("IF_Num").ToString))
    End Sub

    <Fact>
    Public Sub Close_AsksToSaveAfterAnEditAndSavesOnYes()
        Dim Form = Opened()
        ' An unsaved edit raises the modified flag, which is what makes closing ask.
        Form.DataGridView1.Rows(0).Cells("VilleDataGridViewTextBoxColumn1").Value = "Rabat"
        ' Exactly one message is expected, the save prompt, and it is answered "Yes".
        Assert.Equal({"Enregistrer les modifications ?"}, Messages(Sub() Form.BindingNavigatorClose.PerformClick(), "Yes"))
        ' Answering Yes saves and then closes, so the form is disposed and the file holds the new
        ' city.
        Assert.True(Form.IsDisposed)
        Assert.Equal("Rabat", Saved.Rows(0)("Ville"))
    End Sub

    <Fact>
    Public Sub Open_DropsAFirstRecordWithoutIF()
        Dim Data As New belviBex.Contribuales
        Data.Tables("Contribuables").Rows.Add("", "Personne Physique")
        Data.Tables("Contribuables").Rows.Add("456", "Personne Morale", "Atlas SARL")
        Data.WriteXml(belviBex.xlmDataBaseData_Contribuables)
        Dim Form = belviBex.My.MyProject.Forms.belvibex_Contribuables
        Messages(Sub() Form.Show())
        Using Form
            ' Load drops the record with an empty IF, leaving only "456".
            Assert.Equal(1, Form.ContribuablesBindingSource.Count)
            Assert.Equal("456", Form.DataGridView1.Rows(0).Cells("IFNumDataGridViewTextBoxColumn1").Value)
        End Using
    End Sub

    ''' <summary>
    ''' dup copies a descriptor, here standard output (1), so that it can be restored later.
    ''' </summary>
    <Runtime.InteropServices.DllImport("libc")>
    Private Shared Function dup(Descriptor As Integer) As Integer
    End Function

    ''' <summary>
    ''' dup2 makes the second descriptor refer to the same file as the first.
    ''' </summary>
    <Runtime.InteropServices.DllImport("libc")>
    Private Shared Function dup2(Descriptor As Integer, Into As Integer) As Integer
    End Function

    ''' <summary>
    ''' The explorer stand-in (on PATH) writes to the standard output that it gets from the program:
    ''' a file here while the button is clicked.
    ''' </summary>
    <Fact>
    Public Sub XmlFile_ShowsTheFolderInTheExplorerStandIn()
        Dim Shown As String = Path.GetTempFileName
        Using Form = Opened(), Output As New FileStream(Shown, FileMode.Create)
            Dim Standard As Integer = dup(1)
            ' Descriptor 1 now writes into the temp file, so a process started by the click
            ' inherits it as its standard output.
            dup2(Output.SafeFileHandle.DangerousGetHandle.ToInt32, 1)
            Try
                Form.BindingNavigatorAccessXmlFile.PerformClick()
            Finally
                ' Restored in Finally so that later tests keep the real output even if the click
                ' throws.
                dup2(Standard, 1)
            End Try
        End Using
        Dim Started = Now
        ' The started process runs on its own, so the file is polled every 100 ms for up to 20
        ' seconds until the line with the XML path appears.
        While Not File.ReadAllText(Shown).Contains("> " & belviBex.xlmDataBaseData_Contribuables) AndAlso Now < Started.AddSeconds(20)
            Threading.Thread.Sleep(100)
        End While
        ' The output must show the current directory and the "> " line with the XML path, each
        ' ending in a line feed.
        Assert.Contains(Directory.GetCurrentDirectory & vbLf, File.ReadAllText(Shown))
        Assert.Contains("> " & belviBex.xlmDataBaseData_Contribuables & vbLf, File.ReadAllText(Shown))
    End Sub
End Class
