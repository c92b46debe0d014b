' Plain stand-in for DevExpress.DashboardWin.Bars.ScatterChartYAxisSettingsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ScatterChartYAxisSettingsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
