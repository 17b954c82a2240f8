' Stand-in for Zuby.ADGV.AdvancedDataGridView, which no package registry serves here. It is a plain
' DataGridView with the three settings that the forms' designer files give; its filter and sort menus
' are not rebuilt. It also makes up for the faults of Mono's DataGridView that the forms meet, each
' told where it is handled.
Namespace Zuby.ADGV

    Public Class AdvancedDataGridView
        Inherits System.Windows.Forms.DataGridView

        Public Property FilterAndSortEnabled As Boolean = True

        Public Property FilterStringChangedInvokeBeforeDatasourceUpdate As Boolean = True

        Public Property SortStringChangedInvokeBeforeDatasourceUpdate As Boolean = True

        ''' <summary>
        ''' Mono's grid starts a record on any move onto the row for new records, also when it follows
        ''' its list or a deleted row, and then loses it or ends the program (its own new-record steps
        ''' remove rows under the current cell). Here a bound grid starts the record when the user
        ''' begins to edit that row, through its list, and asks for the record's default values, which
        ''' Mono's grid never does. A click or Space on a check box of that row starts the record before
        ''' the box is ticked, so that the tick lands in the record and not in the row for new records.
        ''' </summary>
        Protected Overrides Sub OnUserAddedRow(e As System.Windows.Forms.DataGridViewRowEventArgs)
            If DataSource Is Nothing Then MyBase.OnUserAddedRow(e)
        End Sub

        Protected Overrides Sub OnCellBeginEdit(e As System.Windows.Forms.DataGridViewCellCancelEventArgs)
            EditingControlShown = False
            If DataSource Is Nothing OrElse e.RowIndex < Records.Count Then
                MyBase.OnCellBeginEdit(e)
            Else
                e.Cancel = True
                Records.AddNew()
                Touched = False
                OnDefaultValuesNeeded(New System.Windows.Forms.DataGridViewRowEventArgs(CurrentRow))
                BeginEdit(True)
            End If
        End Sub

        ''' <summary>
        ''' Mono's Form.Validate does nothing, so a save would miss the value still being edited in the
        ''' current cell: the grid passes each edited value to its record as it changes.
        ''' </summary>
        Protected Overrides Sub OnEditingControlShowing(e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs)
            MyBase.OnEditingControlShowing(e)
            Dim Combo = TryCast(e.Control, System.Windows.Forms.ComboBox)
            If Combo IsNot Nothing AndAlso Combo.ValueMember <> "" Then
                Combo.SelectedIndex = -1
                If Not IsDBNull(CurrentCell.Value) AndAlso CurrentCell.Value IsNot Nothing Then Combo.SelectedValue = CurrentCell.Value
                RemoveHandler Combo.SelectedIndexChanged, AddressOf CommitValue
                AddHandler Combo.SelectedIndexChanged, AddressOf CommitValue
            End If
            RemoveHandler e.Control.TextChanged, AddressOf CommitValue
            AddHandler e.Control.TextChanged, AddressOf CommitValue
            EditingControlShown = True
        End Sub

        Protected Overrides Sub OnCellContentClick(e As System.Windows.Forms.DataGridViewCellEventArgs)
            If DataSource IsNot Nothing AndAlso e.RowIndex = NewRowIndex AndAlso TypeOf CurrentCell Is System.Windows.Forms.DataGridViewCheckBoxCell Then BeginEdit(False)
            MyBase.OnCellContentClick(e)
            If TypeOf CurrentCell Is System.Windows.Forms.DataGridViewCheckBoxCell Then CommitValue(Me, e)
        End Sub

        Private Sub CommitValue(sender As Object, e As System.EventArgs)
            Dim Combo = TryCast(sender, System.Windows.Forms.ComboBox)
            If Not IsCurrentCellInEditMode OrElse (sender Is EditingControl AndAlso Not EditingControlShown) Then Return
            If Combo Is Nothing OrElse Combo.ValueMember = "" Then
                Touched = CommitEdit(System.Windows.Forms.DataGridViewDataErrorContexts.Commit) OrElse Touched
            ElseIf Combo.SelectedValue IsNot Nothing Then
                CurrentCell.Value = Combo.SelectedValue
                Touched = True
            End If
        End Sub

        ''' <summary>
        ''' Mono's combo cells take the caption shown for the value to store, so a choice in a list with a
        ''' ValueMember never commits and its cell can't be left: the grid stores the chosen value and
        ''' closes the edit itself before leaving the cell.
        ''' </summary>
        Private Sub EndComboEdit()
            Dim Combo = TryCast(EditingControl, System.Windows.Forms.ComboBox)
            If IsCurrentCellInEditMode AndAlso Combo IsNot Nothing AndAlso Combo.ValueMember <> "" Then CancelEdit()
        End Sub

        ''' <summary>
        ''' F4 and Alt+Down open the list of a combo cell in edit, as in Windows Forms (Mono's grid moves
        ''' down a row on Alt+Down), and the keys go to that list while it is open. Escape out of edit
        ''' drops a new record not yet committed, as in Windows Forms.
        ''' </summary>
        Protected Overrides Function ProcessDataGridViewKey(e As System.Windows.Forms.KeyEventArgs) As Boolean
            Dim Combo = TryCast(EditingControl, System.Windows.Forms.ComboBox)
            If IsCurrentCellInEditMode AndAlso Combo IsNot Nothing AndAlso Combo.Visible Then
                If Combo.DroppedDown Then Return False
                If e.KeyCode = System.Windows.Forms.Keys.F4 OrElse (e.Alt AndAlso e.KeyCode = System.Windows.Forms.Keys.Down) Then
                    Combo.DroppedDown = True
                    Return True
                End If
            End If
            If e.KeyCode = System.Windows.Forms.Keys.Escape AndAlso Not IsCurrentCellInEditMode AndAlso NewRecord IsNot Nothing Then
                Records.CancelCurrentEdit()
                Return True
            End If
            Return MyBase.ProcessDataGridViewKey(e)
        End Function

        ''' <summary>
        ''' Mono's grid selects a row whose header is clicked without moving the current cell there, so
        ''' Delete could remove it while the grid stays on a record that breaks a rule: a click on another
        ''' row's header moves the current cell there first, as in Windows Forms, and is dropped when it
        ''' can't.
        ''' </summary>
        Protected Overrides Sub OnMouseDown(e As System.Windows.Forms.MouseEventArgs)
            EndComboEdit()
            Dim Hit = HitTest(e.X, e.Y)
            If DataSource IsNot Nothing AndAlso Hit.Type = System.Windows.Forms.DataGridViewHitTestType.RowHeader AndAlso Hit.RowIndex <> CurrentCellAddress.Y Then
                Dim Column = If(CurrentCellAddress.X >= 0, CurrentCellAddress.X, Columns.GetFirstColumn(System.Windows.Forms.DataGridViewElementStates.Visible).Index)
                If Not SetCurrentCellAddressCore(Column, Hit.RowIndex, True, True, False) Then Return
            End If
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnLeave(e As System.EventArgs)
            EndComboEdit()
            MyBase.OnLeave(e)
        End Sub

        ''' <summary>
        ''' Mono's image cells try to convert a DBNull value to an image, which throws while the grid
        ''' paints: such a cell shows its style's null value instead, as in Windows Forms.
        ''' Mono's combo cells show the stored value: the caption that the column's list gives that
        ''' value is shown instead, as Windows Forms does.
        ''' </summary>
        Protected Overrides Sub OnCellFormatting(e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
            Dim Combo = TryCast(Columns(e.ColumnIndex), System.Windows.Forms.DataGridViewComboBoxColumn)
            If Combo IsNot Nothing AndAlso Combo.DataSource IsNot Nothing AndAlso Combo.DisplayMember <> "" AndAlso Combo.ValueMember <> "" AndAlso e.Value IsNot Nothing Then
                Dim List As System.Windows.Forms.CurrencyManager = CType(BindingContext(Combo.DataSource, ""), System.Windows.Forms.CurrencyManager)
                Dim ValueOf = List.GetItemProperties().Find(Combo.ValueMember, True)
                Dim CaptionOf = List.GetItemProperties().Find(Combo.DisplayMember, True)
                For Each Item As Object In If(ValueOf Is Nothing OrElse CaptionOf Is Nothing, New Object() {}, List.List)
                    If Object.Equals(ValueOf.GetValue(Item), e.Value) Then
                        e.Value = CaptionOf.GetValue(Item)
                        e.FormattingApplied = True
                        Exit For
                    End If
                Next
            End If
            If TypeOf Columns(e.ColumnIndex) Is System.Windows.Forms.DataGridViewImageColumn AndAlso IsDBNull(e.Value) Then
                e.Value = TryCast(e.CellStyle.NullValue, System.Drawing.Image)
                e.FormattingApplied = True
            End If
            MyBase.OnCellFormatting(e)
        End Sub

        ''' <summary>
        ''' Mono's grid finds each column's field in the list once, when it binds; a detail list (its
        ''' DataMember a relation) gets its fields only once its master is filled, so the grid binds
        ''' again when the fields of its list change.
        ''' </summary>
        Protected Overrides Sub OnDataSourceChanged(e As System.EventArgs)
            MyBase.OnDataSourceChanged(e)
            Dim Source = TryCast(DataSource, System.Windows.Forms.BindingSource)
            If Source IsNot Nothing Then AddHandler Source.CurrencyManager.MetaDataChanged, Sub() OnBindingContextChanged(System.EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' A DataView raises ItemAdded a second time when its new record is committed; Windows Forms'
        ''' currency manager drops it, Mono's passes it on and its grid shows one blank row too many:
        ''' the grid drops that row.
        ''' </summary>
        Protected Overrides Sub OnDataBindingComplete(e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs)
            MyBase.OnDataBindingComplete(e)
            RemoveHandler Records.ListChanged, AddressOf DropExtraRow
            AddHandler Records.ListChanged, AddressOf DropExtraRow
            Dim Master = TryCast(TryCast(DataSource, System.Windows.Forms.BindingSource)?.DataSource, System.Windows.Forms.BindingSource)
            If Master IsNot Nothing Then
                RemoveHandler Master.CurrencyManager.CurrentChanged, AddressOf MasterMoving
                AddHandler Master.CurrencyManager.CurrentChanged, AddressOf MasterMoving
            End If
        End Sub

        ''' <summary>
        ''' When its master record changes, Mono's grid rebuilds the rows of a detail list before the
        ''' list's position is moved into the new list, and moving to an old position beyond its end
        ''' throws: before the detail list changes, the grid ends its record (dropping one that breaks
        ''' a rule, once DataError is raised) and goes to the first record.
        ''' </summary>
        Private Sub MasterMoving(sender As Object, e As System.EventArgs)
            If Records.Position <= 0 Then Return
            If Not EndRecord() Then Records.CancelCurrentEdit()
            Records.Position = 0
        End Sub

        Private Sub DropExtraRow(sender As Object, e As System.ComponentModel.ListChangedEventArgs)
            If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso Rows.Count > Records.Count + If(NewRowIndex >= 0, 1, 0) Then Rows.RemoveAt(Records.Count)
        End Sub

        ''' <summary>
        ''' When a detail list changes for another master record, Mono's grid rebuilds its rows while the
        ''' list's position still points past the end of the new list, and moving there throws: the grid
        ''' waits for the list to set its position. Moving onto the row for new records, Mono's grid sets
        ''' the list's position to its last record, whose move then takes the current cell there: the
        ''' grid goes through the last record first. A new record left with no value edited is dropped, as
        ''' in Windows Forms; a move below it then ends where the grid puts the current cell.
        ''' </summary>
        Protected Overrides Function SetCurrentCellAddressCore(columnIndex As Integer, rowIndex As Integer, setAnchorCellAddress As Boolean, validateCurrentCell As Boolean, throughMouseClick As Boolean) As Boolean
            EndComboEdit()
            If rowIndex >= 0 AndAlso DataSource IsNot Nothing AndAlso BindingContext IsNot Nothing Then
                If Records.Position >= Records.Count Then Return False
                If rowIndex <> Records.Position AndAlso NewRecord IsNot Nothing AndAlso Not Touched Then
                    Dim Dropped = Records.Position
                    CancelEdit()
                    Records.CancelCurrentEdit()
                    If rowIndex >= Dropped Then Return False
                End If
                If rowIndex <> Records.Position AndAlso Records.Position >= 0 AndAlso Not EndRecord() Then Return False
                If rowIndex >= Records.Count AndAlso Records.Count > 0 AndAlso Records.Position <> Records.Count - 1 AndAlso Not MyBase.SetCurrentCellAddressCore(columnIndex, Records.Count - 1, setAnchorCellAddress, validateCurrentCell, False) Then Return False
            End If
            Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
        End Function

        ''' <summary>
        ''' Leaving a record ends its edit: when the record breaks a rule of its table, Windows Forms raises
        ''' DataError and stays on the record, where Mono's grid ends the program.
        ''' </summary>
        Private Function EndRecord() As Boolean
            Try
                If IsCurrentCellInEditMode AndAlso Not EndEdit() Then Return False
                Records.EndCurrentEdit()
                Return True
            Catch ex As System.Data.DataException
                OnDataError(True, New System.Windows.Forms.DataGridViewDataErrorEventArgs(ex, CurrentCellAddress.X, Records.Position, System.Windows.Forms.DataGridViewDataErrorContexts.Commit))
                Return False
            End Try
        End Function

        Private EditingControlShown As Boolean

        Private Touched As Boolean

        Private ReadOnly Property NewRecord As System.Data.DataRowView
            Get
                Dim Record = TryCast(If(DataSource IsNot Nothing AndAlso Records.Position >= 0, Records.Current, Nothing), System.Data.DataRowView)
                Return If(Record IsNot Nothing AndAlso Record.IsNew, Record, Nothing)
            End Get
        End Property

        Private ReadOnly Property Records As System.Windows.Forms.CurrencyManager
            Get
                Return CType(BindingContext(DataSource, DataMember), System.Windows.Forms.CurrencyManager)
            End Get
        End Property
    End Class
End Namespace
