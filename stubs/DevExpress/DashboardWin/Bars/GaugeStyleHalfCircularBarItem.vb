' Plain stand-in for DevExpress.DashboardWin.Bars.GaugeStyleHalfCircularBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class GaugeStyleHalfCircularBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
