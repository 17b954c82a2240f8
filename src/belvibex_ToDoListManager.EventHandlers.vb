' Handles events for the to-do list form: it fills default values into new grid rows, saves every
' dataset table in a fixed order, owner-draws the tabs of three tab controls, keeps grid data
' errors from surfacing, and fits the main tab controls to their split container panels. The save
' handler works through BELVIBEXDataSet, its table adapters and the binding sources the grids edit
' through. The grids, binding sources and dataset are form state shared by every handler here.
Imports System.ComponentModel.DataAnnotations
Imports CefSharp
Imports MSHTML
Imports CefSharp.WinForms
Imports System.Web
Imports System.Deployment.Application

Partial Public Class belvibex_ToDoListManager
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when a new row starts in the clients grid, so the two columns are set before the user
    ''' types anything: one to the Windows account name, the other to whatever NowFromServer
    ''' returns.
    ''' </summary>
    Private Sub ADGV_Clients_DefaultValuesNeeded(sender As Object, e As DataGridViewRowEventArgs) Handles ADGV_Clients.DefaultValuesNeeded
        e.Row.Cells("TBL110FLD016Column").Value = Environment.UserName
        e.Row.Cells("TBL110FLD017Column").Value = NowFromServer()
    End Sub

    ''' <summary>
    ''' Same defaults as the clients grid, put into the two matching columns of the ADGV_Periodes
    ''' grid.
    ''' </summary>
    Private Sub ADGV_Periodes_DefaultValuesNeeded(sender As Object, e As DataGridViewRowEventArgs) Handles ADGV_Periodes.DefaultValuesNeeded
        e.Row.Cells("TBL114FLD003Column").Value = Environment.UserName
        e.Row.Cells("TBL114FLD004Column").Value = NowFromServer()
    End Sub

    ''' <summary>
    ''' Same defaults again, for the ADGV_Periodes_C1O grid's columns.
    ''' </summary>
    Private Sub ADGV_Periodes_C1O_DefaultValuesNeeded(sender As Object, e As DataGridViewRowEventArgs) Handles ADGV_Periodes_C1O.DefaultValuesNeeded
        e.Row.Cells("TBL116FLD015C1OColumn").Value = Environment.UserName
        e.Row.Cells("TBL116FLD014C1OColumn").Value = NowFromServer()
    End Sub

    ''' <summary>
    ''' Saves every table in one pass. Each block ends its binding source's pending edit, then sends
    ''' that table's inserts, updates and deletes; child tables send deletes before their parent and
    ''' the rest after it. Each has its own Try, which shows the failure's message, so a failure in one
    ''' table still lets the following tables be sent.
    ''' </summary>
    Private Sub ToDoList_MenuStrip_Enregistrer_Click(sender As Object, e As EventArgs) Handles ToDoList_MenuStrip_Enregistrer.Click
        ' Validate commits the value in the cell or control that has focus, so an entry still
        ' being typed becomes part of the row before the EndEdit calls below.
        Me.Validate()

        Try
            Me.TBL101BindingSource.EndEdit()
            Me.TBL101TableAdapter.Update(Me.BELVIBEXDataSet.TBL101)
        Catch ex As Exception
            ' Each catch shows only the exception text and moves on. Rows sent before the failure
            ' are already accepted, while the failing row and the rows after it keep their pending
            ' changes in the dataset.
            MessageBox.Show(ex.Message)
        End Try

        ' Each table reached through an FK binding source sends its deletes just before its parent
        ' table and its other changes just after: 103 around 102, 106 around 105, 113 and 120 around 110,
        ' the period tasks (116, C1O) around 114.
        Try
            ' Ends the pending edit on the binding source that lists TBL103 rows under the current
            ' TBL102 row, so a half-edited child row is included in what is sent.
            Me.FKTBL102TBL103BindingSource.EndEdit()
            ' With an empty filter and empty sort, Select returns every TBL103 row in the Deleted
            ' state, and Update on that array sends only their deletes. Those rows are then
            ' accepted and removed, so the full-table Update further down finds only inserts and
            ' updates.
            Me.TBL103TableAdapter.Update(Me.BELVIBEXDataSet.TBL103.Select("", "", DataViewRowState.Deleted))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Try
            Me.TBL102BindingSource.EndEdit()
            ' If this throws, the message is shown and the TBL103 inserts and updates below are
            ' still attempted against whatever TBL102 rows were stored.
            Me.TBL102TableAdapter.Update(Me.BELVIBEXDataSet.TBL102)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Try
            ' No EndEdit is needed here because the child binding source was ended above.
            Me.TBL103TableAdapter.Update(Me.BELVIBEXDataSet.TBL103)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Try
            Me.FKTBL105TBL106BindingSource.EndEdit()
            ' Deletes only, as for TBL103: TBL106 rows removed under TBL105 are sent before TBL105
            ' is saved.
            Me.TBL106TableAdapter.Update(Me.BELVIBEXDataSet.TBL106.Select("", "", DataViewRowState.Deleted))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Try
            Me.TBL105BindingSource.EndEdit()
            Me.TBL105TableAdapter.Update(Me.BELVIBEXDataSet.TBL105)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Try
            ' Remaining TBL106 inserts and updates, sent after TBL105's own changes.
            Me.TBL106TableAdapter.Update(Me.BELVIBEXDataSet.TBL106)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Try
            Me.FKTBL110TBL113BindingSource.EndEdit()
            ' TBL110 has two child tables. The deletes of both, first TBL113 and then TBL120, go
            ' out before TBL110 is saved.
            Me.TBL113TableAdapter.Update(Me.BELVIBEXDataSet.TBL113.Select("", "", DataViewRowState.Deleted))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Try
            Me.FKTBL110TBL120BindingSource.EndEdit()
            Me.TBL120TableAdapter.Update(Me.BELVIBEXDataSet.TBL120.Select("", "", DataViewRowState.Deleted))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Try
            Me.TBL110BindingSource.EndEdit()
            ' Saved only after both child tables' deletes, and before either child's inserts and
            ' updates.
            Me.TBL110TableAdapter.Update(Me.BELVIBEXDataSet.TBL110)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Try
            ' Inserts and updates of both TBL110 children follow, each in its own Try.
            Me.TBL113TableAdapter.Update(Me.BELVIBEXDataSet.TBL113)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Try
            Me.TBL120TableAdapter.Update(Me.BELVIBEXDataSet.TBL120)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Try
            Me.FKTBL114TBL116C1OBindingSource.EndEdit()
            ' The TBL116C1O rows reached through the FK binding source under TBL114 follow the
            ' same order as the other child tables: their deletes go before TBL114.
            Me.TBL116C1OTableAdapter.Update(Me.BELVIBEXDataSet.TBL116C1O.Select("", "", DataViewRowState.Deleted))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Try
            Me.TBL114BindingSource.EndEdit()
            Me.TBL114TableAdapter.Update(Me.BELVIBEXDataSet.TBL114)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Try
            ' Last block: TBL116C1O inserts and updates, after TBL114 has been stored.
            Me.TBL116C1OTableAdapter.Update(Me.BELVIBEXDataSet.TBL116C1O)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Draws each tab header of TabControl_Periodes itself. The selected tab gets a white fill and
    ''' a focus rectangle, the others a light grey fill, and every caption is drawn in navy.
    ''' </summary>
    Private Sub TabControl_Periodes_DrawItem(sender As Object, e As DrawItemEventArgs) Handles TabControl_Periodes.DrawItem

        Dim ShadowOffset As Integer = 0
        Dim TextXOffset As Integer = 0

        Dim TextBrush As Brush
        Dim ShadowBrush As Brush
        Dim ShadowPen As Pen
        ' GetTabRect gives the header bounds of the tab being drawn in control coordinates. Both
        ' the fill and the caption use this rectangle.
        Dim TabRect As Rectangle = TabControl_Periodes.GetTabRect(e.Index)

        ' State is a set of flags, so Selected is tested by masking; a tab can be selected and
        ' focused at once.
        If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then
            e.Graphics.FillRectangle(Brushes.White, TabRect)
            e.DrawFocusRectangle()

            TextBrush = Brushes.Navy
            ShadowBrush = Brushes.Silver
            ShadowPen = Pens.DarkBlue
        Else
            e.Graphics.FillRectangle(Brushes.LightGray, TabRect)

            TextBrush = Brushes.Navy
            ShadowBrush = Brushes.LightGray
            ShadowPen = Pens.DarkBlue
        End If

        ' With TextXOffset at 0, the caption rectangle is the tab rectangle itself: a tab at (84,
        ' 2, 80, 24) gives (84, 2, 80, 24). An offset of 3 would inset it to (87, 5, 74, 18).
        Dim tabCaptionRect As RectangleF = New RectangleF(TabRect.Left + TextXOffset, TabRect.Y + TextXOffset, TabRect.Width - 2 * TextXOffset, TabRect.Height - 2 * TextXOffset)
        Dim tabCaptionFormat As New StringFormat()
        ' Captions are drawn at 14 points in the form's font family, whatever the TabControl's own
        ' Font is.
        Dim tabCaptionFont As New Font(Me.Font.FontFamily, 14, FontStyle.Regular)

        tabCaptionFormat.Alignment = StringAlignment.Center
        tabCaptionFormat.LineAlignment = StringAlignment.Center
        ' Centering on both axes puts the caption in the middle of the tab rectangle.
        e.Graphics.DrawString(TabControl_Periodes.TabPages(e.Index).Text, tabCaptionFont, TextBrush, tabCaptionRect, tabCaptionFormat)
        ' The format and font are created on each draw and disposed here. The brushes and pens
        ' come from the shared Brushes and Pens sets and are not disposed.
        tabCaptionFormat.Dispose()
        tabCaptionFont.Dispose()
    End Sub

    ''' <summary>
    ''' Same drawing as TabControl_Periodes, here for TabControl_Clients' tabs.
    ''' </summary>
    Private Sub TabControl_Clients_DrawItem(sender As Object, e As DrawItemEventArgs) Handles TabControl_Clients.DrawItem

        Dim ShadowOffset As Integer = 0
        Dim TextXOffset As Integer = 0

        Dim TextBrush As Brush
        Dim ShadowBrush As Brush
        Dim ShadowPen As Pen
        Dim TabRect As Rectangle = TabControl_Clients.GetTabRect(e.Index)

        If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then
            e.Graphics.FillRectangle(Brushes.White, TabRect)
            e.DrawFocusRectangle()

            TextBrush = Brushes.Navy
            ShadowBrush = Brushes.Silver
            ShadowPen = Pens.DarkBlue
        Else
            e.Graphics.FillRectangle(Brushes.LightGray, TabRect)

            TextBrush = Brushes.Navy
            ShadowBrush = Brushes.LightGray
            ShadowPen = Pens.DarkBlue
        End If

        Dim tabCaptionRect As RectangleF = New RectangleF(TabRect.Left + TextXOffset, TabRect.Y + TextXOffset, TabRect.Width - 2 * TextXOffset, TabRect.Height - 2 * TextXOffset)
        Dim tabCaptionFormat As New StringFormat()
        Dim tabCaptionFont As New Font(Me.Font.FontFamily, 14, FontStyle.Regular)

        tabCaptionFormat.Alignment = StringAlignment.Center
        tabCaptionFormat.LineAlignment = StringAlignment.Center
        e.Graphics.DrawString(TabControl_Clients.TabPages(e.Index).Text, tabCaptionFont, TextBrush, tabCaptionRect, tabCaptionFormat)
        tabCaptionFormat.Dispose()
        tabCaptionFont.Dispose()
    End Sub


    Private Sub ADGV_Clients_SelectionChanged(sender As Object, e As EventArgs) Handles ADGV_Clients.SelectionChanged
    End Sub

    ''' <summary>
    ''' The grid is taken from sender, so the same handler can serve any grid it is attached to.
    ''' </summary>
    Private Sub ADGV_Clients_Periodes_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)
        Dim DGV As DataGridView = DirectCast(sender, DataGridView)

        'Check for valid column
        If TypeOf DGV.Columns(e.ColumnIndex) Is DataGridViewButtonColumn Then
            ' RowIndex is -1 for a click on the column header, so a header click on a button
            ' column returns here.
            If e.RowIndex < 0 Then
                Exit Sub
            End If
        End If

    End Sub

    ''' <summary>
    ''' Handling DataError stops the grid from showing its default error dialog when a cell value
    ''' can't be formatted, parsed or committed. With ThrowException False, the exception is also
    ''' not rethrown, so the error passes silently.
    ''' </summary>
    Private Sub ADGV_Clients_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ADGV_Clients.DataError
        e.ThrowException = False

    End Sub

    ''' <summary>
    ''' The same silent handling is repeated for each grid below, so none of them shows data errors.
    ''' </summary>
    Private Sub ADGV_Periodes_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ADGV_Periodes.DataError
        e.ThrowException = False

    End Sub

    Private Sub ADGV_Clients_TasksSpecific_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ADGV_Clients_TasksSpecific.DataError
        e.ThrowException = False
    End Sub

    Private Sub ADGV_Clients_TasksTemplate_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ADGV_Clients_TasksTemplate.DataError
        e.ThrowException = False
    End Sub

    Private Sub ADGV_DossiersTemplates_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ADGV_DossiersTemplates.DataError
        e.ThrowException = False
    End Sub

    Private Sub ADGV_DossiersTemplates_Tasks_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ADGV_DossiersTemplates_Tasks.DataError
        e.ThrowException = False
    End Sub

    Private Sub ADGV_Pardivers_Liste_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ADGV_Pardivers_Liste.DataError
        e.ThrowException = False

    End Sub

    Private Sub ADGV_Periodes_C1O_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ADGV_Periodes_C1O.DataError
        e.ThrowException = False
    End Sub

    Private Sub ADGV_Periodes_C1C_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ADGV_Periodes_C1C.DataError
        e.ThrowException = False
    End Sub

    Private Sub TestToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TestToolStripMenuItem.Click
        Dim Exercice As Integer

        ' InputBox returns text, which is parsed into an Integer; a non-numeric entry or Cancel
        ' leaves Exercice at 0. The current year is offered as the default.
        Integer.TryParse(InputBox("Exercice :", "belviBex", Year(Now)), Exercice)

    End Sub

    Private Sub Test2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Test2ToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Same drawing as the other two tab controls, for TabControl_Parameters.
    ''' </summary>
    Private Sub TabControl_Parameters_DrawItem(sender As Object, e As DrawItemEventArgs) Handles TabControl_Parameters.DrawItem

        Dim ShadowOffset As Integer = 0
        Dim TextXOffset As Integer = 0

        Dim TextBrush As Brush
        Dim ShadowBrush As Brush
        Dim ShadowPen As Pen
        Dim TabRect As Rectangle = TabControl_Parameters.GetTabRect(e.Index)

        If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then
            e.Graphics.FillRectangle(Brushes.White, TabRect)
            e.DrawFocusRectangle()

            TextBrush = Brushes.Navy
            ShadowBrush = Brushes.Silver
            ShadowPen = Pens.DarkBlue
        Else
            e.Graphics.FillRectangle(Brushes.LightGray, TabRect)

            TextBrush = Brushes.Navy
            ShadowBrush = Brushes.LightGray
            ShadowPen = Pens.DarkBlue
        End If

        Dim tabCaptionRect As RectangleF = New RectangleF(TabRect.Left + TextXOffset, TabRect.Y + TextXOffset, TabRect.Width - 2 * TextXOffset, TabRect.Height - 2 * TextXOffset)
        Dim tabCaptionFormat As New StringFormat()
        Dim tabCaptionFont As New Font(Me.Font.FontFamily, 14, FontStyle.Regular)

        tabCaptionFormat.Alignment = StringAlignment.Center
        tabCaptionFormat.LineAlignment = StringAlignment.Center
        e.Graphics.DrawString(TabControl_Parameters.TabPages(e.Index).Text, tabCaptionFont, TextBrush, tabCaptionRect, tabCaptionFormat)
        tabCaptionFormat.Dispose()
        tabCaptionFont.Dispose()
    End Sub

    ''' <summary>
    ''' Every resize of the form re-fits the tab controls through the helper below.
    ''' </summary>
    Private Sub belvibex_ToDoListManager_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize

        belvibex_ToDoListManager_Redimensionner()

    End Sub

    ''' <summary>
    ''' Sets each of three tab controls to the size of Panel2 of its split container. For example, a
    ''' Panel2 of 900 by 600 makes TabControl_Main 900 by 600.
    ''' </summary>
    Private Sub belvibex_ToDoListManager_Redimensionner()

        Me.TabControl_Main.Width = Me.SplitContainer_Main.Panel2.Width
        Me.TabControl_Main.Height = Me.SplitContainer_Main.Panel2.Height
        Me.TabControl_Clients.Width = Me.SplitContainer_Main_Clients_SousClients_Details.Panel2.Width
        Me.TabControl_Clients.Height = Me.SplitContainer_Main_Clients_SousClients_Details.Panel2.Height
        Me.TabControl_Parameters.Width = Me.SplitContainer_Main_Parameters.Panel2.Width
        Me.TabControl_Parameters.Height = Me.SplitContainer_Main_Parameters.Panel2.Height

    End Sub

End Class
