' Plain stand-in for DevExpress.DashboardWin.Bars.InsertImageBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class InsertImageBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
