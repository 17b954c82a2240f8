' Stand-in for Zuby.ADGV.AdvancedDataGridView, which no package registry serves here. It is a plain
' DataGridView with the three settings that the forms' designer files give; its filter and sort menus
' are not rebuilt.
Namespace Zuby.ADGV

    Public Class AdvancedDataGridView
        Inherits System.Windows.Forms.DataGridView

        Public Property FilterAndSortEnabled As Boolean = True

        Public Property FilterStringChangedInvokeBeforeDatasourceUpdate As Boolean = True

        Public Property SortStringChangedInvokeBeforeDatasourceUpdate As Boolean = True

        Private RowsToRebuild As Boolean

        ''' <summary>
        ''' Mono's grid takes any move onto the row for new records for a user starting a record: when
        ''' it follows its list (a list filled after an empty start, whose rows it puts behind that
        ''' row, or a detail list emptied for another master record), it adds an empty record that
        ''' later stops the save. Only a user in the grid starts a record here; a move of the list
        ''' rebuilds the rows from the list once it is over. Mono's grid never asks for the default
        ''' values of a new record either: they are asked for here, as Windows Forms does.
        ''' </summary>
        Protected Overrides Sub OnUserAddedRow(e As System.Windows.Forms.DataGridViewRowEventArgs)
            If DataSource Is Nothing OrElse (ContainsFocus AndAlso Records.Count <= e.Row.Index) Then
                MyBase.OnUserAddedRow(e)
                If CurrentRow IsNot Nothing Then OnDefaultValuesNeeded(New System.Windows.Forms.DataGridViewRowEventArgs(CurrentRow))
            Else
                RebuildRows()
            End If
        End Sub

        Private Sub RebuildRows()
            RowsToRebuild = Not IsHandleCreated
            If IsHandleCreated Then BeginInvoke(New System.Action(AddressOf Records.Refresh))
        End Sub

        Protected Overrides Sub OnHandleCreated(e As System.EventArgs)
            MyBase.OnHandleCreated(e)
            If RowsToRebuild AndAlso DataSource IsNot Nothing Then RebuildRows()
        End Sub

        ''' <summary>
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
        ''' When a detail list changes for another master record, Mono's grid rebuilds its rows while the
        ''' list's position still points past the end of the new list, and moving there throws: the grid
        ''' waits for the list to set its position.
        ''' </summary>
        Protected Overrides Function SetCurrentCellAddressCore(columnIndex As Integer, rowIndex As Integer, setAnchorCellAddress As Boolean, validateCurrentCell As Boolean, throughMouseClick As Boolean) As Boolean
            If rowIndex >= 0 AndAlso DataSource IsNot Nothing AndAlso Records.Position >= Records.Count Then Return False
            Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
        End Function

        Private ReadOnly Property Records As System.Windows.Forms.CurrencyManager
            Get
                Return CType(BindingContext(DataSource, DataMember), System.Windows.Forms.CurrencyManager)
            End Get
        End Property
    End Class
End Namespace
