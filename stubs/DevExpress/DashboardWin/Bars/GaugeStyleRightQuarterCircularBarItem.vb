' Plain stand-in for DevExpress.DashboardWin.Bars.GaugeStyleRightQuarterCircularBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class GaugeStyleRightQuarterCircularBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
