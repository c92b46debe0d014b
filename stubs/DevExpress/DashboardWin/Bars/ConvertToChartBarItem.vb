' Plain stand-in for DevExpress.DashboardWin.Bars.ConvertToChartBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ConvertToChartBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
