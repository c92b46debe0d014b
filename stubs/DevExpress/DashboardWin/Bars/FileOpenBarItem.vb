' Plain stand-in for DevExpress.DashboardWin.Bars.FileOpenBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class FileOpenBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
