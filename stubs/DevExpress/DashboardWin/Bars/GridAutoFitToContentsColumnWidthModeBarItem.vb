' Plain stand-in for DevExpress.DashboardWin.Bars.GridAutoFitToContentsColumnWidthModeBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class GridAutoFitToContentsColumnWidthModeBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
