' Plain stand-in for DevExpress.DashboardWin.Bars.InsertScatterChartBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class InsertScatterChartBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
