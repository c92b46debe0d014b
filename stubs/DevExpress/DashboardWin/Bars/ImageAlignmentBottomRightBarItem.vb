' Plain stand-in for DevExpress.DashboardWin.Bars.ImageAlignmentBottomRightBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ImageAlignmentBottomRightBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
