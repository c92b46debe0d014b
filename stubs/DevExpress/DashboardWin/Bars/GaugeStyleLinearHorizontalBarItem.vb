' Plain stand-in for DevExpress.DashboardWin.Bars.GaugeStyleLinearHorizontalBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class GaugeStyleLinearHorizontalBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
