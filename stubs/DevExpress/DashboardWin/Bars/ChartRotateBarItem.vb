' Plain stand-in for DevExpress.DashboardWin.Bars.ChartRotateBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ChartRotateBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
