' Dossiers Manager (belvibex_ToDoListManager), the main window of the start, against the database
' (the SQL Server stand-in started by tests/run).
Public Class ToDoListManagerTests

    ' The main window that the start opens when no form is named, shown and loaded.
    Private Shared Function Opened() As belvibex_ToDoListManager
        Dim Manager As New belvibex_ToDoListManager
        Manager.Show()
        ' Show raises Load, and DoEvents then runs the messages queued while showing, so the
        ' window is settled before the caller reads it.
        Application.DoEvents()
        Return Manager
    End Function

    Private Shared Sub Closed(Manager As belvibex_ToDoListManager)
        ' Every test calls this in Finally, so a failed assertion still closes the window before
        ' the next test opens another.
        Manager.Close()
    End Sub

    <Fact>
    Public Sub Load_FillsTheGridsListsAndCategoryTabs()
        Dim ds As New BELVIBEXDataSet
        ' The IMPOTTAXE group row is found by its code in TBL102, and four items are stored under
        ' it.
        Call New TBL102TableAdapter().Fill(ds.TBL102)
        Dim Taxes = ds.TBL102.First(Function(r) r.TBL102FLD002 = "IMPOTTAXE")
        For Code = 1 To 4
            ds.TBL103.AddTBL103Row(Taxes, "Zone " & Code, Code.ToString, Nothing)
        Next
        Call New TBL103TableAdapter().Update(ds.TBL103)
        ' Both flag columns get False before the row is added, as every client inserted in this
        ' file does.
        Dim Client = ds.TBL110.NewTBL110Row()
        Client("TBL110FLD002") = "Client chargé"
        Client("TBL110FLD013") = False
        Client("TBL110FLD018") = False
        ds.TBL110.AddTBL110Row(Client)
        Call New TBL110TableAdapter().Update(ds.TBL110)

        Dim Manager = Opened()
        Try
            ' The client saved before Opened is found in the window's own dataset, which shows
            ' that Load filled TBL110 from the database.
            Assert.Contains(Manager.BELVIBEXDataSet.TBL110, Function(r) r("TBL110FLD002") = "Client chargé")
            ' Other tests write to the same database and nothing here removes rows, so these
            ' counts are lower bounds only.
            Assert.True(Manager.BELVIBEXDataSet.TBL103_IMPOTTAXE.Count >= 4)
            Assert.True(Manager.TBL102BindingSource.Count >= 7)
            Assert.Same(Manager.TBL101BindingSource, Manager.ADGV_Users.DataSource)
            Assert.Equal("TBL103_PERTYPE", CType(Manager.TBL110FLD003Column.DataSource, BindingSource).DataMember)
            Assert.Equal("TBL103FLD003", Manager.TBL110FLD003Column.DisplayMember)
            Assert.Equal("TBL103_EXERCTYPE", CType(Manager.TBL105FLD005Column.DataSource, BindingSource).DataMember)
            Dim Names As New QueriesTableAdapter
            ' The first period tab title is the category name, a space, and two integers that may
            ' be negative, separated by a slash. The next test expects " 1/3" there.
            Assert.Matches("^" & Names.NameOfCategorie1() & " -?\d+/-?\d+$", Manager.TabControl_Periodes.TabPages(0).Text)
            Assert.Equal(Names.NameOfCategorie4(), Manager.TabControl_Periodes.TabPages(3).Text)
            ' Index 5 is titled Autres, so the control holds at least six tabs. Indexes 0 and 3
            ' take their titles from NameOfCategorie1 and NameOfCategorie4.
            Assert.Equal("Autres", Manager.TabControl_Periodes.TabPages(5).Text)
        Finally
            Closed(Manager)
        End Try
    End Sub

    <Fact>
    Public Sub NewPeriod_WithItsMonthChosenInTheMoisCell_IsSavedWithTheUserAndTheServerTime()
        Dim Months As New BELVIBEXDataSet
        ' AddTBL001Row takes no MOIS_ID, yet February's row carries one after the update. The test
        ' then picks that value in the combo box.
        Months.TBL001.AddTBL001Row("Jan 2026", #1/1/2026#, #1/31/2026#, 2026, 1, 1)
        Dim February = Months.TBL001.AddTBL001Row("Fev 2026", #2/1/2026#, #2/28/2026#, 2026, 1, 1)
        Call New TBL001TableAdapter().Update(Months.TBL001)
        Dim Manager = Opened()
        Try
            Dim Grid = Manager.ADGV_Periodes
            Grid.Focus()
            ' Entering the new row's TBL114FLD001 cell and starting an edit gives a ComboBox
            ' editor. Setting its SelectedValue chooses the month the way a user would, and that
            ' choice starts the new period row.
            Grid.CurrentCell = Grid.Rows(Grid.NewRowIndex).Cells("TBL114FLD001Column")
            Grid.BeginEdit(True)
            CType(Grid.EditingControl, ComboBox).SelectedValue = February("MOIS_ID")
            ' TBL114FLD005 is given a value, as every period created in this file gets one.
            Grid.CurrentRow.Cells("TBL114FLD005Column").Value = True
            Manager.ToDoList_MenuStrip_Enregistrer.PerformClick()
        Finally
            Closed(Manager)
        End Try
        ' The test typed neither the user name in TBL114FLD003 nor the date in TBL114FLD004, so
        ' the window or the database must fill both.
        Dim Saved As New BELVIBEXDataSet
        Call New TBL114TableAdapter().Fill(Saved.TBL114)
        Dim Period = Saved.TBL114.Single(Function(r) r.TBL114FLD001 = February("MOIS_ID"))
        Assert.Equal(Environment.UserName, Period("TBL114FLD003"))
        Assert.IsType(Of Date)(Period("TBL114FLD004"))
    End Sub

    <Fact>
    Public Sub PeriodTasks_FollowTheSelectedPeriodAreCountedAndPaintedWithoutDocument_AndANewOneIsStamped()
        Dim ds As New BELVIBEXDataSet
        Call New TBL102TableAdapter().Fill(ds.TBL102)
        ' One IMPOTTAXE item with code "1" is stored, and the tasks below carry 1 in TBL116FLD001.
        ds.TBL103.AddTBL103Row(ds.TBL102.First(Function(r) r.TBL102FLD002 = "IMPOTTAXE"), "Taxe 1", "1", Nothing)
        Call New TBL103TableAdapter().Update(ds.TBL103)
        For Each Period In {"Janvier", "Février"}
            Dim Row = ds.TBL114.NewTBL114Row()
            ' The ids come from Count plus 901: Janvier gets 901 (Count 0) and Février gets 902
            ' (Count 1). All three tasks below attach to 901.
            Row.TBL114FLD001 = ds.TBL114.Count + 901
            Row.TBL114FLD002 = Period
            Row.TBL114FLD005 = False
            ds.TBL114.AddTBL114Row(Row)
        Next
        Call New TBL114TableAdapter().Update(ds.TBL114)
        Using Connection = New TBL114TableAdapter().Connection
            Connection.Open()
            For Each Task In {"Tâche A", "Tâche B", "Tâche close"}
                ' The tasks are inserted by plain SQL on the adapter's connection. @Closed is the
                ' result of the comparison, so only "Tâche close" gets a true TBL116FLD019.
                Dim Insert As New SqlClient.SqlCommand("INSERT INTO TBL116 (TBL116FLD001, TBL116FLD002, TBL116FLD006, TBL116FLD016, TBL116FLD019, TBL116FLD025) VALUES (1, 901, @Task, 0, @Closed, 1)", Connection)
                Insert.Parameters.AddWithValue("@Task", Task)
                Insert.Parameters.AddWithValue("@Closed", Task = "Tâche close")
                Insert.ExecuteNonQuery()
            Next
        End Using

        Dim Manager = Opened()
        Try
            ' Period 901 holds three tasks, one of them closed, and the first tab reads the
            ' category name followed by " 1/3".
            Assert.Equal(New QueriesTableAdapter().NameOfCategorie1() & " 1/3", Manager.TabControl_Periodes.TabPages(0).Text)
            ' Selecting row 1 must empty the child binding source. Row 0 must be the period that
            ' holds the three tasks, as the next check expects.
            Manager.ADGV_Periodes.CurrentCell = Manager.ADGV_Periodes.Rows(1).Cells("TBL114FLD002Column")
            Assert.Equal(0, Manager.FKTBL114TBL116C1OBindingSource.Count)
            Manager.ADGV_Periodes.CurrentCell = Manager.ADGV_Periodes.Rows(0).Cells("TBL114FLD002Column")
            ' Only the two open tasks are listed, in insertion order. The binding source count
            ' bounds the grid rows that are read.
            Assert.Equal({"Tâche A", "Tâche B"}, Enumerable.Range(0, Manager.FKTBL114TBL116C1OBindingSource.Count).Select(Function(i) Manager.ADGV_Periodes_C1O.Rows(i).Cells("TBL116FLD006C1OColumn").Value))
            ' A task changed in the grid is sent by Enregistrer.
            Manager.ADGV_Periodes_C1O.Rows(1).Cells("TBL116FLD006C1OColumn").Value = "Tâche B revue"
            Manager.ToDoList_MenuStrip_Enregistrer.PerformClick()
            Dim Saved As New BELVIBEXDataSet
            ' A fresh dataset reads the tables back, so the renamed task must come from the
            ' database and not from the window's copy.
            Call New TBL114TableAdapter().Fill(Saved.TBL114)
            Call New TBL116C1OTableAdapter().Fill(Saved.TBL116C1O)
            Assert.Contains(Saved.TBL116C1O, Function(r) r("TBL116FLD006") = "Tâche B revue")
            ' At this size the Document column is in view, and painted.
            Manager.Size = New Drawing.Size(2580, 1660)
            ' DoEvents applies the new size and lets layout and painting run before the new task
            ' row is edited.
            Application.DoEvents()
            Dim Tasks = Manager.ADGV_Periodes_C1O
            Tasks.Focus()
            ' Typing into the new task row starts it. Once the queued messages run, TBL116FLD015
            ' already holds the Windows user name, with no save.
            Tasks.CurrentCell = Tasks.Rows(Tasks.NewRowIndex).Cells("TBL116FLD006C1OColumn")
            Tasks.BeginEdit(True)
            Tasks.EditingControl.Text = "Tâche nouvelle"
            Application.DoEvents()
            Assert.Equal(Environment.UserName, Tasks.CurrentRow.Cells("TBL116FLD015C1OColumn").Value)
        Finally
            Closed(Manager)
        End Try
    End Sub

    <Fact>
    Public Sub NewClients_StartedInTheNewRowWithTheTypeChosenInItsList_AreSaved()
        Dim ds As New BELVIBEXDataSet
        Call New TBL102TableAdapter().Fill(ds.TBL102)
        ' The new PERTYPE item's TBL103FLD002 is the value the type list selects, and the value
        ' the saved client must carry in TBL110FLD003.
        Dim Quarterly = ds.TBL103.AddTBL103Row(ds.TBL102.First(Function(r) r.TBL102FLD002 = "PERTYPE"), "Trimestriel", "T", Nothing)
        Call New TBL103TableAdapter().Update(ds.TBL103)
        Dim Names = {"Client Nord", "Client Sud"}
        Dim Manager = Opened()
        Try
            Dim Grid = Manager.ADGV_Clients
            Grid.Focus()
            For Each Name In Names
                ' Each name is typed into the new row's TBL110FLD002 cell, and the TBL110FLD003
                ' ComboBox editor then gets the type. Moving to the new row again for the second
                ' name leaves the first one as a finished row.
                Grid.CurrentCell = Grid.Rows(Grid.NewRowIndex).Cells("TBL110FLD002Column")
                Grid.BeginEdit(True)
                Grid.EditingControl.Text = Name
                Grid.CurrentCell = Grid.CurrentRow.Cells("TBL110FLD003Column")
                Grid.BeginEdit(True)
                CType(Grid.EditingControl, ComboBox).SelectedValue = Quarterly.TBL103FLD002
                Grid.CurrentRow.Cells("TBL110FLD013Column").Value = False
                Grid.CurrentRow.Cells("TBL110FLD018Column").Value = False
            Next
            Manager.ToDoList_MenuStrip_Enregistrer.PerformClick()
        Finally
            Closed(Manager)
        End Try
        Dim Saved As New BELVIBEXDataSet
        Call New TBL110TableAdapter().Fill(Saved.TBL110)
        For Each Name In Names
            Dim Client = Saved.TBL110.Single(Function(r) r("TBL110FLD002") = Name)
            Assert.Equal(Quarterly.TBL103FLD002, Client("TBL110FLD003"))
            ' The test never sets TBL110FLD016, so the window must stamp it with the Windows user
            ' name.
            Assert.Equal(Environment.UserName, Client("TBL110FLD016"))
        Next
    End Sub

    <Fact>
    Public Sub NewClient_StartedBySpaceOnACheckBoxOfTheNewRow_IsSavedWithThatBoxTicked()
        Dim Manager = Opened()
        Try
            Dim Grid = Manager.ADGV_Clients
            ' ProcessDataGridViewKey is protected, so reflection hands the key to the grid as if
            ' it were typed. Space on a check-box cell toggles it.
            Dim Press = Sub(Key As Keys) GetType(DataGridView).GetMethod("ProcessDataGridViewKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Grid, {New KeyEventArgs(Key)})
            Grid.Focus()
            Grid.CurrentCell = Grid.Rows(Grid.NewRowIndex).Cells("TBL110FLD013Column")
            Press(Keys.Space)
            ' EditingCellValueChanged is False, so the toggle is no longer a pending edit in the
            ' cell.
            Assert.False(CType(Grid.Rows(Grid.NewRowIndex).Cells("TBL110FLD013Column"), DataGridViewCheckBoxCell).EditingCellValueChanged)
            Grid.CurrentCell = Grid.CurrentRow.Cells("TBL110FLD018Column")
            Press(Keys.Space)
            ' The name is typed last. The save must keep both boxes that Space ticked on the row
            ' started by the first key.
            Grid.CurrentCell = Grid.CurrentRow.Cells("TBL110FLD002Column")
            Grid.BeginEdit(True)
            Grid.EditingControl.Text = "J4 coche"
            Manager.ToDoList_MenuStrip_Enregistrer.PerformClick()
        Finally
            Closed(Manager)
        End Try
        Dim Saved As New BELVIBEXDataSet
        Call New TBL110TableAdapter().Fill(Saved.TBL110)
        Dim Client = Saved.TBL110.Single(Function(r) r("TBL110FLD002") = "J4 coche")
        Assert.Equal({True, True}, {CBool(Client("TBL110FLD013")), CBool(Client("TBL110FLD018"))})
    End Sub

    <Fact>
    Public Sub NewClientBreakingARule_HoldsTheGrid_SoARowHeaderClickedAndDeleteRemoveNoOtherClient()
        Dim ds As New BELVIBEXDataSet
        For Each Name In {"Client tenu", "Client gardé"}
            Dim Client = ds.TBL110.NewTBL110Row()
            Client("TBL110FLD002") = Name
            Client("TBL110FLD013") = False
            Client("TBL110FLD018") = False
            ds.TBL110.AddTBL110Row(Client)
        Next
        Call New TBL110TableAdapter().Update(ds.TBL110)
        Dim Manager = Opened()
        Try
            ' Selecting tab 1 and running its messages lays out the clients grid, which gives the
            ' row rectangles used by the presses below.
            Manager.TabControl_Main.SelectedIndex = 1
            Application.DoEvents()
            Dim Grid = Manager.ADGV_Clients
            ' Equals tolerates a null cell value, such as the one in the new row, while the test
            ' searches by name.
            Dim RowOf = Function(Name As String) Grid.Rows.Cast(Of DataGridViewRow).First(Function(r) Equals(r.Cells("TBL110FLD002Column").Value, Name)).Index
            ' A left click is simulated by calling the protected OnMouseDown and OnMouseUp 5
            ' pixels below the row's displayed top. X chooses either a data cell or the row
            ' header.
            Dim Press = Sub(Row As Integer, X As Integer)
                            Dim Mouse As New MouseEventArgs(MouseButtons.Left, 1, X, Grid.GetRowDisplayRectangle(Row, False).Y + 5, 0)
                            For Each Handler In {"OnMouseDown", "OnMouseUp"}
                                GetType(DataGridView).GetMethod(Handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Grid, {Mouse})
                            Next
                        End Sub
            Grid.Focus()
            Grid.CurrentCell = Grid.Rows(Grid.NewRowIndex).Cells("TBL110FLD002Column")
            Grid.BeginEdit(True)
            Grid.EditingControl.Text = "J4N"
            ' Held is the row index of the new client being edited. Each press below must leave
            ' the current row there.
            Dim Held = Grid.CurrentCellAddress.Y
            Press(RowOf("Client tenu"), Grid.GetCellDisplayRectangle(Grid.Columns("TBL110FLD002Column").Index, 0, False).X + 5)
            Assert.Equal(Held, Grid.CurrentCellAddress.Y)
            Press(RowOf("Client gardé"), Grid.RowHeadersWidth \ 2)
            Assert.Equal(Held, Grid.CurrentCellAddress.Y)
            ' The protected Delete key handler is called directly while the grid is still held on
            ' the new row.
            GetType(DataGridView).GetMethod("ProcessDeleteKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Grid, {Keys.Delete})
            ' Both flags get False on the held row, as every new client in this file does, before
            ' the last header click and the save.
            Grid.CurrentRow.Cells("TBL110FLD013Column").Value = False
            Grid.CurrentRow.Cells("TBL110FLD018Column").Value = False
            Press(RowOf("Client tenu"), Grid.RowHeadersWidth \ 2)
            Manager.ToDoList_MenuStrip_Enregistrer.PerformClick()
        Finally
            Closed(Manager)
        End Try
        Dim Saved As New BELVIBEXDataSet
        Call New TBL110TableAdapter().Fill(Saved.TBL110)
        ' Exactly three rows match: the two stored clients and J4N. So no click and no Delete
        ' removed any client, and the held row was saved.
        Assert.Equal(3, Saved.TBL110.Where(Function(r) {"J4N", "Client tenu", "Client gardé"}.Contains(r("TBL110FLD002"))).Count)
    End Sub

    <Fact>
    Public Sub ListItemsEnteredInOneGroup_ThenAnotherGroupPicked_AreSavedWithTheirGroups()
        Dim ds As New BELVIBEXDataSet
        Call New TBL102TableAdapter().Fill(ds.TBL102)
        ds.TBL103.AddTBL103Row(ds.TBL102.First(Function(r) r.TBL102FLD002 = "PROFIL"), "Superviseur", "C", Nothing)
        Call New TBL103TableAdapter().Update(ds.TBL103)
        Dim Manager = Opened()
        Try
            Dim Groups = Manager.ADGV_Pardivers
            Dim Items = Manager.ADGV_Pardivers_Liste
            ' Selecting the IMPOTTAXE group row makes the items grid list that group's items, so
            ' the two new items are entered under it.
            Groups.CurrentCell = Groups.Rows.Cast(Of DataGridViewRow).First(Function(r) Equals(r.Cells("TBL102FLD002Column").Value, "IMPOTTAXE")).Cells("TBL102FLD002Column")
            Items.Focus()
            For Each Item In {"IR", "IS"}
                ' Each item starts in the list's new row, with its label in TBL103FLD003 and "9"
                ' in TBL103FLD004. Moving back to the new row on the next pass leaves the previous
                ' item as a finished row.
                Items.CurrentCell = Items.Rows(Items.NewRowIndex).Cells("TBL103FLD003Column")
                Items.BeginEdit(True)
                Items.EditingControl.Text = Item
                Items.CurrentCell = Items.CurrentRow.Cells("TBL103FLD004Column")
                Items.BeginEdit(True)
                Items.EditingControl.Text = "9"
            Next
            ' Returning to the new row leaves the second item finished before focus moves to the
            ' groups grid.
            Items.CurrentCell = Items.Rows(Items.NewRowIndex).Cells("TBL103FLD003Column")
            Groups.Focus()
            ' Once PROFIL is picked, the items grid must switch to that group, so its first row is
            ' the Superviseur item stored above.
            Groups.CurrentCell = Groups.Rows.Cast(Of DataGridViewRow).First(Function(r) Equals(r.Cells("TBL102FLD002Column").Value, "PROFIL")).Cells("TBL102FLD002Column")
            Assert.Equal("Superviseur", Items.Rows(0).Cells("TBL103FLD003Column").Value)
            Manager.ToDoList_MenuStrip_Enregistrer.PerformClick()
        Finally
            Closed(Manager)
        End Try
        Dim Saved As New BELVIBEXDataSet
        Call New TBL102TableAdapter().Fill(Saved.TBL102)
        Call New TBL103TableAdapter().Fill(Saved.TBL103)
        ' The Like pattern keeps only the labels IR and IS, so items left by other tests under
        ' IMPOTTAXE (Zone 1 to 4, Taxe 1) are ignored.
        Assert.Equal({"IR", "IS"}, Saved.TBL102.First(Function(r) r.TBL102FLD002 = "IMPOTTAXE").GetChildRows("FK_TBL102_TBL103").Select(Function(r) r("TBL103FLD003")).Where(Function(Label) Label Like "I[RS]"))
    End Sub

    <Fact>
    Public Sub DeletedPeriod_IsGoneFromTheDatabaseAfterEnregistrer()
        Dim ds As New BELVIBEXDataSet
        Dim Period = ds.TBL114.NewTBL114Row()
        ' Period 12 is stored before Opened, so the window loads it and the grid row can be found
        ' by its label.
        Period.TBL114FLD001 = 12
        Period.TBL114FLD002 = "Décembre"
        Period.TBL114FLD005 = False
        ds.TBL114.AddTBL114Row(Period)
        Call New TBL114TableAdapter().Update(ds.TBL114)
        Dim Manager = Opened()
        Try
            Dim Grid = Manager.ADGV_Periodes
            Grid.Focus()
            Grid.CurrentCell = Grid.Rows.Cast(Of DataGridViewRow).First(Function(r) Equals(r.Cells("TBL114FLD002Column").Value, "Décembre")).Cells("TBL114FLD002Column")
            ' The row is removed through TBL114BindingSource, so the window's dataset marks it
            ' deleted, and Enregistrer must send that delete.
            Manager.TBL114BindingSource.RemoveCurrent()
            Grid.CurrentCell = Grid.Rows(0).Cells("TBL114FLD002Column")
            Manager.ToDoList_MenuStrip_Enregistrer.PerformClick()
        Finally
            Closed(Manager)
        End Try
        Dim Saved As New BELVIBEXDataSet
        Call New TBL114TableAdapter().Fill(Saved.TBL114)
        Assert.DoesNotContain(Saved.TBL114, Function(r) r.TBL114FLD001 = 12)
    End Sub

    <Fact>
    Public Sub Enregistrer_SendsNewAndChangedRowsToTheDatabase()
        Dim Manager = Opened()
        ' Eight hex digits from a new GUID make the name unique per run, so the Contains and
        ' Single checks below can only match rows from this run.
        Dim Name = "Client " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Try
            ' The rows are changed directly in the window's dataset and not through the grids, so
            ' only Enregistrer's sending is under test.
            Dim Client = Manager.BELVIBEXDataSet.TBL110.NewTBL110Row()
            Client("TBL110FLD002") = Name
            Client("TBL110FLD013") = False
            Client("TBL110FLD018") = False
            Manager.BELVIBEXDataSet.TBL110.AddTBL110Row(Client)
            ' The existing GRPDOS row is changed, so Enregistrer has a modified row to send as
            ' well as new ones.
            Dim Group = Manager.BELVIBEXDataSet.TBL102.First(Function(r) r.TBL102FLD002 = "GRPDOS")
            Group.TBL102FLD003 = "Groupes " & Name
            Dim NewGroup = Manager.BELVIBEXDataSet.TBL102.AddTBL102Row(Name, "Liste " & Name)
            ' The item is given NewGroup itself as its parent row, not a stored id.
            Manager.BELVIBEXDataSet.TBL103.AddTBL103Row(NewGroup, "Élément " & Name, "E", Nothing)
            Manager.ToDoList_MenuStrip_Enregistrer.PerformClick()
        Finally
            Closed(Manager)
        End Try
        Dim Saved As New BELVIBEXDataSet
        Call New TBL110TableAdapter().Fill(Saved.TBL110)
        Call New TBL102TableAdapter().Fill(Saved.TBL102)
        Call New TBL103TableAdapter().Fill(Saved.TBL103)
        Assert.Contains(Saved.TBL110, Function(r) r("TBL110FLD002") = Name)
        Assert.Equal("Groupes " & Name, Saved.TBL102.First(Function(r) r.TBL102FLD002 = "GRPDOS").TBL102FLD003)
        ' A new list and its new item, saved together: the item is sent after its list, under the list's id.
        Assert.Equal({"Élément " & Name}, Saved.TBL102.Single(Function(r) r.TBL102FLD002 = Name).GetChildRows("FK_TBL102_TBL103").Select(Function(r) r("TBL103FLD003")))
    End Sub

    <Fact>
    Public Sub Enregistrer_SaysWhyATableWasNotSaved()
        Dim ds As New BELVIBEXDataSet
        Dim Client = ds.TBL110.NewTBL110Row()
        Client("TBL110FLD002") = "Client supprimé ailleurs"
        Client("TBL110FLD013") = False
        Client("TBL110FLD018") = False
        ds.TBL110.AddTBL110Row(Client)
        ' The client is inserted through a separate dataset and adapter before Opened, so the
        ' window loads its own copy of it.
        Dim Adapter As New TBL110TableAdapter
        Adapter.Update(ds.TBL110)
        Dim Manager = Opened()
        Try
            ' Deleting the row through the other adapter after the window has loaded it leaves the
            ' window's copy without a database row.
            Client.Delete()
            Adapter.Update(ds.TBL110)
            ' Editing that copy makes Enregistrer send an update that matches no row. Exactly one
            ' dialog must explain why the table was not saved.
            Manager.BELVIBEXDataSet.TBL110.First(Function(r) r("TBL110FLD002") = "Client supprimé ailleurs")("TBL110FLD002") = "Client changé ici"
            Assert.Single(Messages(Sub() Manager.ToDoList_MenuStrip_Enregistrer.PerformClick()))
        Finally
            Closed(Manager)
        End Try
    End Sub

    <Fact>
    Public Sub Resize_StretchesTheTabControlsAndTabsAreOwnerDrawn()
        Dim Manager = Opened()
        Try
            ' Normal state is set first, so the size below takes effect even if the window opened
            ' maximized.
            Manager.WindowState = FormWindowState.Normal
            Manager.Size = New System.Drawing.Size(900, 600)
            Application.DoEvents()
            ' After the resize, TabControl_Main must equal its split panel exactly, and
            ' TabControl_Parameters must match its panel's width.
            Assert.Equal(Manager.SplitContainer_Main.Panel2.Size, Manager.TabControl_Main.Size)
            Assert.Equal(Manager.SplitContainer_Main_Parameters.Panel2.Width, Manager.TabControl_Parameters.Width)
            ' OwnerDrawFixed means the window paints its own tab headers.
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
            ' Single fails unless the menu click raised exactly one dialog. Messages answers that
            ' dialog with its accept button, or closes it, and returns its text.
            Asked = Messages(Sub() Manager.TestToolStripMenuItem.PerformClick()).Single
        Finally
            Closed(Manager)
        End Try
        Assert.Contains("Exercice :", Asked)
        ' The current year from Year(Now) must appear somewhere in the prompt's text.
        Assert.Contains(Year(Now).ToString, Asked)
    End Sub
End Class
