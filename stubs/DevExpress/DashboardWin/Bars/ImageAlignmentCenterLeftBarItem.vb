' Plain stand-in for DevExpress.DashboardWin.Bars.ImageAlignmentCenterLeftBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ImageAlignmentCenterLeftBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
