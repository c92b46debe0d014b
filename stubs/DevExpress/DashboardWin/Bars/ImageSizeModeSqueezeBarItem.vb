' Plain stand-in for DevExpress.DashboardWin.Bars.ImageSizeModeSqueezeBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ImageSizeModeSqueezeBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
