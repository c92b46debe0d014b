' Plain stand-in for DevExpress.DashboardWin.Bars.ServerModeBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ServerModeBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
