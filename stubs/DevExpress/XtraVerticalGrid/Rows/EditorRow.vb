' Plain stand-in for DevExpress.XtraVerticalGrid.Rows.EditorRow: a plain component.
Namespace DevExpress.XtraVerticalGrid.Rows
    Public Class EditorRow
        Inherits Component
    End Class
End Namespace
