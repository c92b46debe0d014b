' Plain stand-in for DevExpress.DashboardWin.Bars.ManualGridColumnWidthModeBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ManualGridColumnWidthModeBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
