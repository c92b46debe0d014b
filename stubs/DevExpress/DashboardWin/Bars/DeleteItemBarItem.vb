' Plain stand-in for DevExpress.DashboardWin.Bars.DeleteItemBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class DeleteItemBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
