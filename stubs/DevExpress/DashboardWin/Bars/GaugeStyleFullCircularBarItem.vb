' Plain stand-in for DevExpress.DashboardWin.Bars.GaugeStyleFullCircularBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class GaugeStyleFullCircularBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
