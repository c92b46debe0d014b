' Plain stand-in for DevExpress.DashboardWin.Bars.ImageAlignmentTopLeftBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ImageAlignmentTopLeftBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
