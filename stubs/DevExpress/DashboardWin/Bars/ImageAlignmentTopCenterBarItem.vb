' Plain stand-in for DevExpress.DashboardWin.Bars.ImageAlignmentTopCenterBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ImageAlignmentTopCenterBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
