' Plain stand-in for DevExpress.DashboardWin.Bars.FileNewBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class FileNewBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
