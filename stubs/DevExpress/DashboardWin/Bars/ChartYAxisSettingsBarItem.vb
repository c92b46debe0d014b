' Plain stand-in for DevExpress.DashboardWin.Bars.ChartYAxisSettingsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ChartYAxisSettingsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
