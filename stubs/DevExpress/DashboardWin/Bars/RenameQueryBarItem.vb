' Plain stand-in for DevExpress.DashboardWin.Bars.RenameQueryBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class RenameQueryBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
