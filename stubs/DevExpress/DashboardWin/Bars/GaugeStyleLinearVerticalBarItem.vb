' Plain stand-in for DevExpress.DashboardWin.Bars.GaugeStyleLinearVerticalBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class GaugeStyleLinearVerticalBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
