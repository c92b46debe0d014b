' Plain stand-in for DevExpress.DashboardWin.Bars.ImageAlignmentBottomLeftBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ImageAlignmentBottomLeftBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
