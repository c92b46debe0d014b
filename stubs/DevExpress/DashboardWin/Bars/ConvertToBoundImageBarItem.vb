' Plain stand-in for DevExpress.DashboardWin.Bars.ConvertToBoundImageBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ConvertToBoundImageBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
