''' <summary>
''' Colonne de mot de passe : la cellule affiche le mot de passe masqué et le modifie en texte.
''' </summary>
Public Class DataGridViewPasswordTextBoxColumn
    Inherits DataGridViewTextBoxColumn

    Public Sub New()
        CellTemplate = New DataGridViewPasswordTextBoxCell()
    End Sub
End Class

Public Class DataGridViewPasswordTextBoxCell
    Inherits DataGridViewTextBoxCell

    Protected Overrides Sub Paint(graphics As Graphics, clipBounds As Rectangle, cellBounds As Rectangle, rowIndex As Integer, cellState As DataGridViewElementStates, value As Object, formattedValue As Object, errorText As String, cellStyle As DataGridViewCellStyle, advancedBorderStyle As DataGridViewAdvancedBorderStyle, paintParts As DataGridViewPaintParts)
        MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, New String("*"c, Len(formattedValue)), errorText, cellStyle, advancedBorderStyle, paintParts)
    End Sub
End Class
