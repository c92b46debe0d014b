' Plain stand-in for DevExpress.DashboardWin.Bars.InsertChartBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class InsertChartBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
