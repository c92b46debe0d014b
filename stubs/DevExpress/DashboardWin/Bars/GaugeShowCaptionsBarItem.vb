' Plain stand-in for DevExpress.DashboardWin.Bars.GaugeShowCaptionsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class GaugeShowCaptionsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
