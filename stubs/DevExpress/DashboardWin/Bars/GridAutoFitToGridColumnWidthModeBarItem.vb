' Plain stand-in for DevExpress.DashboardWin.Bars.GridAutoFitToGridColumnWidthModeBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class GridAutoFitToGridColumnWidthModeBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
