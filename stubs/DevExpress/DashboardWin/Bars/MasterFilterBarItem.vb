' Plain stand-in for DevExpress.DashboardWin.Bars.MasterFilterBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class MasterFilterBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
