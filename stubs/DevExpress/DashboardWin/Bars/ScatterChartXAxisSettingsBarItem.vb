' Plain stand-in for DevExpress.DashboardWin.Bars.ScatterChartXAxisSettingsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ScatterChartXAxisSettingsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
