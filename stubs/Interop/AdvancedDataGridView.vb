' Stand-in for Zuby.ADGV.AdvancedDataGridView, which no package registry serves here. It is a plain
' DataGridView with the three settings that the forms' designer files give; its filter and sort menus
' are not rebuilt.
Namespace Zuby.ADGV

    Public Class AdvancedDataGridView
        Inherits System.Windows.Forms.DataGridView

        Public Property FilterAndSortEnabled As Boolean = True

        Public Property FilterStringChangedInvokeBeforeDatasourceUpdate As Boolean = True

        Public Property SortStringChangedInvokeBeforeDatasourceUpdate As Boolean = True
    End Class
End Namespace
