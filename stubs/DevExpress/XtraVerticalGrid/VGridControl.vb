' Plain stand-in for DevExpress.XtraVerticalGrid.VGridControl: .
Namespace DevExpress.XtraVerticalGrid
    Public Class VGridControl
        Inherits UserControl
    End Class
End Namespace
