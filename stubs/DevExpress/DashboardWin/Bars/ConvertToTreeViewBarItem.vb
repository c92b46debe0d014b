' Plain stand-in for DevExpress.DashboardWin.Bars.ConvertToTreeViewBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ConvertToTreeViewBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
