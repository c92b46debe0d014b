' Plain stand-in for DevExpress.XtraVerticalGrid.PropertyGridControl: .
Namespace DevExpress.XtraVerticalGrid
    Public Class PropertyGridControl
        Inherits UserControl
    End Class
End Namespace
