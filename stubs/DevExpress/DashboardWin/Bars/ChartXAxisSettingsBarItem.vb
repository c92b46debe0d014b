' Plain stand-in for DevExpress.DashboardWin.Bars.ChartXAxisSettingsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ChartXAxisSettingsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
