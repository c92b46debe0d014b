' Plain stand-in for DevExpress.DashboardWin.Bars.ImageAlignmentTopRightBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ImageAlignmentTopRightBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
