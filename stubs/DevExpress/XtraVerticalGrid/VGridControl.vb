' Plain stand-in for DevExpress.XtraVerticalGrid.VGridControl: a plain WinForms UserControl.
Namespace DevExpress.XtraVerticalGrid
    Public Class VGridControl
        Inherits UserControl
    End Class
End Namespace
