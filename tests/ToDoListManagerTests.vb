' Dossiers Manager (belvibex_ToDoListManager), the main window of the start, against the database
' (the SQL Server stand-in started by tests/run).
Public Class ToDoListManagerTests

    ' The main window that the start opens when no form is named, shown and loaded.
    Private Shared Function Opened() As belvibex_ToDoListManager
        Dim Manager As New belvibex_ToDoListManager
        Manager.Show()
        Application.DoEvents()
        Return Manager
    End Function

    Private Shared Sub Closed(Manager As belvibex_ToDoListManager)
        Manager.Close()
    End Sub

    <Fact>
    Public Sub Load_FillsTheGridsListsAndCategoryTabs()
        Dim ds As New BELVIBEXDataSet
        Call New TBL102TableAdapter().Fill(ds.TBL102)
        Dim Taxes = ds.TBL102.First(Function(r) r.TBL102FLD002 = "IMPOTTAXE")
        For Code = 1 To 4
            ds.TBL103.AddTBL103Row(Taxes, "Zone " & Code, Code.ToString, Nothing)
        Next
        Call New TBL103TableAdapter().Update(ds.TBL103)
        Dim Client = ds.TBL110.NewTBL110Row()
        Client("TBL110FLD002") = "Client chargé"
        Client("TBL110FLD013") = False
        Client("TBL110FLD018") = False
        ds.TBL110.AddTBL110Row(Client)
        Call New TBL110TableAdapter().Update(ds.TBL110)

        Dim Manager = Opened()
        Try
            Assert.Contains(Manager.BELVIBEXDataSet.TBL110, Function(r) r("TBL110FLD002") = "Client chargé")
            Assert.True(Manager.BELVIBEXDataSet.TBL103_IMPOTTAXE.Count >= 4)
            Assert.True(Manager.TBL102BindingSource.Count >= 7)
            Assert.Same(Manager.TBL101BindingSource, Manager.ADGV_Users.DataSource)
            Assert.Equal("TBL103_PERTYPE", CType(Manager.TBL110FLD003Column.DataSource, BindingSource).DataMember)
            Assert.Equal("TBL103FLD003", Manager.TBL110FLD003Column.DisplayMember)
            Assert.Equal("TBL103_EXERCTYPE", CType(Manager.TBL105FLD005Column.DataSource, BindingSource).DataMember)
            Dim Names As New QueriesTableAdapter
            Assert.Matches("^" & Names.NameOfCategorie1() & " \d+/\d+$", Manager.TabControl_Periodes.TabPages(0).Text)
            Assert.Equal(Names.NameOfCategorie4(), Manager.TabControl_Periodes.TabPages(3).Text)
            Assert.Equal("Autres", Manager.TabControl_Periodes.TabPages(5).Text)
        Finally
            Closed(Manager)
        End Try
    End Sub

    <Fact>
    Public Sub NewPeriodRow_GetsTheWindowsUserAndTheCreationTime()
        Dim Manager = Opened()
        Try
            Dim Grid = Manager.ADGV_Periodes
            Grid.Focus()
            Grid.CurrentCell = Grid.Rows(Grid.Rows.Count - 1).Cells("TBL114FLD002Column")
            Dim Row As DataRowView = CType(Grid.DataSource, BindingSource).Current
            Assert.Equal(Environment.UserName, Row("TBL114FLD003"))
            Assert.IsType(Of Date)(Row("TBL114FLD004"))
        Finally
            Closed(Manager)
        End Try
    End Sub

    <Fact>
    Public Sub Enregistrer_SendsNewAndChangedRowsToTheDatabase()
        Dim Manager = Opened()
        Dim Name = "Client " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Try
            Dim Client = Manager.BELVIBEXDataSet.TBL110.NewTBL110Row()
            Client("TBL110FLD002") = Name
            Client("TBL110FLD013") = False
            Client("TBL110FLD018") = False
            Manager.BELVIBEXDataSet.TBL110.AddTBL110Row(Client)
            Dim Group = Manager.BELVIBEXDataSet.TBL102.First(Function(r) r.TBL102FLD002 = "GRPDOS")
            Group.TBL102FLD003 = "Groupes " & Name
            Manager.ToDoList_MenuStrip_Enregistrer.PerformClick()
        Finally
            Closed(Manager)
        End Try
        Dim Saved As New BELVIBEXDataSet
        Call New TBL110TableAdapter().Fill(Saved.TBL110)
        Call New TBL102TableAdapter().Fill(Saved.TBL102)
        Assert.Contains(Saved.TBL110, Function(r) r("TBL110FLD002") = Name)
        Assert.Equal("Groupes " & Name, Saved.TBL102.First(Function(r) r.TBL102FLD002 = "GRPDOS").TBL102FLD003)
    End Sub

    <Fact>
    Public Sub Resize_StretchesTheTabControlsAndTabsAreOwnerDrawn()
        Dim Manager = Opened()
        Try
            Manager.WindowState = FormWindowState.Normal
            Manager.Size = New System.Drawing.Size(900, 600)
            Application.DoEvents()
            Assert.Equal(Manager.SplitContainer_Main.Panel2.Size, Manager.TabControl_Main.Size)
            Assert.Equal(Manager.SplitContainer_Main_Parameters.Panel2.Width, Manager.TabControl_Parameters.Width)
            Assert.Equal(TabDrawMode.OwnerDrawFixed, Manager.TabControl_Periodes.DrawMode)
            Assert.Equal(TabDrawMode.OwnerDrawFixed, Manager.TabControl_Parameters.DrawMode)
        Finally
            Closed(Manager)
        End Try
    End Sub

    <Fact>
    Public Sub TestMenu_AsksTheExerciseYearWithTheCurrentOne()
        Dim Manager = Opened()
        Dim Asked As String = Nothing
        Try
            Using Answer As New Timer With {.Interval = 100}
                AddHandler Answer.Tick, Sub()
                                            For Each Box In Application.OpenForms.Cast(Of Form).Where(Function(f) f IsNot Manager).ToList
                                                Asked = String.Join(" ", Box.Controls.Cast(Of Control).Select(Function(c) c.Text))
                                                Box.AcceptButton.PerformClick()
                                            Next
                                        End Sub
                Answer.Start()
                Manager.TestToolStripMenuItem.PerformClick()
            End Using
        Finally
            Closed(Manager)
        End Try
        Assert.Contains("Exercice :", Asked)
        Assert.Contains(Year(Now).ToString, Asked)
    End Sub
End Class
