' Plain stand-in for DevExpress.DashboardWin.Bars.MapSouthAmericaBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class MapSouthAmericaBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
