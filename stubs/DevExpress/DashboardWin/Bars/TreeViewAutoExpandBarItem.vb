' Plain stand-in for DevExpress.DashboardWin.Bars.TreeViewAutoExpandBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TreeViewAutoExpandBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
