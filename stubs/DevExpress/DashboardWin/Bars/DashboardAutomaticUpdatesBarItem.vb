' Plain stand-in for DevExpress.DashboardWin.Bars.DashboardAutomaticUpdatesBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class DashboardAutomaticUpdatesBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
