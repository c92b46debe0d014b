' Plain stand-in for DevExpress.DashboardWin.Bars.GaugeStyleThreeForthCircularBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class GaugeStyleThreeForthCircularBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
