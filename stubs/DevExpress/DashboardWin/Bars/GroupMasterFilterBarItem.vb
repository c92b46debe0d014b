' Plain stand-in for DevExpress.DashboardWin.Bars.GroupMasterFilterBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class GroupMasterFilterBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
