' Plain stand-in for DevExpress.DashboardWin.Bars.ImageSizeModeStretchBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ImageSizeModeStretchBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
