' Plain stand-in for DevExpress.DashboardWin.Bars.InsertTreeViewBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class InsertTreeViewBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
