' Plain stand-in for DevExpress.DashboardWin.Bars.DeleteGroupBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class DeleteGroupBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
