' Plain stand-in for DevExpress.XtraVerticalGrid.PropertyGridControl: a plain WinForms UserControl.
Namespace DevExpress.XtraVerticalGrid
    Public Class PropertyGridControl
        Inherits UserControl
    End Class
End Namespace
