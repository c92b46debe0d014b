' Plain stand-in for DevExpress.DashboardWin.Bars.ImageAlignmentCenterRightBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ImageAlignmentCenterRightBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
