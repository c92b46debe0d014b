' Plain stand-in for DevExpress.DashboardWin.Bars.EditItemNamesBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class EditItemNamesBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
