' Plain stand-in for DevExpress.DashboardWin.Bars.ConvertToScatterChartBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ConvertToScatterChartBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
