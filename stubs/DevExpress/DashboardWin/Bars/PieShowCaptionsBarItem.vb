' Plain stand-in for DevExpress.DashboardWin.Bars.PieShowCaptionsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PieShowCaptionsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
