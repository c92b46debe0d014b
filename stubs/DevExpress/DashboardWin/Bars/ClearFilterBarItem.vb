' Plain stand-in for DevExpress.DashboardWin.Bars.ClearFilterBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ClearFilterBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
