' Plain stand-in for DevExpress.DashboardWin.Bars.ImageLoadBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ImageLoadBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
