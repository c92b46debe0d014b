' Plain stand-in for DevExpress.DashboardWin.Bars.AddQueryBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class AddQueryBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
