' Plain stand-in for DevExpress.DashboardWin.Bars.InsertBoundImageBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class InsertBoundImageBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
