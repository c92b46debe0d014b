' Plain stand-in for DevExpress.DashboardWin.Bars.EditFilterBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class EditFilterBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
