' Plain stand-in for DevExpress.XtraVerticalGrid.Rows.CategoryRow: .
Namespace DevExpress.XtraVerticalGrid.Rows
    Public Class CategoryRow
        Inherits EditorRow
    End Class
End Namespace
