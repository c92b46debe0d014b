' Plain stand-in for DevExpress.XtraVerticalGrid.Rows.CategoryRow: an EditorRow (a plain component).
Namespace DevExpress.XtraVerticalGrid.Rows
    Public Class CategoryRow
        Inherits EditorRow
    End Class
End Namespace
