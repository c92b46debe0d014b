' Plain stand-in for DevExpress.DashboardWin.Bars.ScatterChartRotateBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ScatterChartRotateBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
