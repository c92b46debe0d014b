' Plain stand-in for DevExpress.DashboardWin.Bars.MapLoadBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class MapLoadBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
