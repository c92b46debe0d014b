' Plain stand-in for DevExpress.DashboardWin.Bars.ImageAlignmentCenterCenterBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ImageAlignmentCenterCenterBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
