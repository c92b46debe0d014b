' Plain stand-in for DevExpress.DashboardWin.Bars.ImageSizeModeZoomBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ImageSizeModeZoomBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
