' Plain stand-in for DevExpress.DashboardWin.Bars.RemoveDataItemsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class RemoveDataItemsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
