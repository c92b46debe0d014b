' Plain stand-in for DevExpress.DashboardWin.Bars.MapNorthAmericaBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class MapNorthAmericaBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
