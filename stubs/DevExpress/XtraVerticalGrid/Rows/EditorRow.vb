' Plain stand-in for DevExpress.XtraVerticalGrid.Rows.EditorRow: .
Namespace DevExpress.XtraVerticalGrid.Rows
    Public Class EditorRow
        Inherits Component
    End Class
End Namespace
