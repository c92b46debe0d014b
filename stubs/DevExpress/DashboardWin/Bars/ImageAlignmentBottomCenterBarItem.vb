' Plain stand-in for DevExpress.DashboardWin.Bars.ImageAlignmentBottomCenterBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ImageAlignmentBottomCenterBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
