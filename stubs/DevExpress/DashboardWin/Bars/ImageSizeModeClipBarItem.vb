' Plain stand-in for DevExpress.DashboardWin.Bars.ImageSizeModeClipBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ImageSizeModeClipBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
