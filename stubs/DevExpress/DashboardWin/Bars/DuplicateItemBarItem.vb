' Plain stand-in for DevExpress.DashboardWin.Bars.DuplicateItemBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class DuplicateItemBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
