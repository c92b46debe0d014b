' Plain stand-in for DevExpress.DashboardWin.Bars.GroupIgnoreMasterFilterBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class GroupIgnoreMasterFilterBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
