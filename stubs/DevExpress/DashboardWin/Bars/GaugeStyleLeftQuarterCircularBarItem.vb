' Plain stand-in for DevExpress.DashboardWin.Bars.GaugeStyleLeftQuarterCircularBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class GaugeStyleLeftQuarterCircularBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
