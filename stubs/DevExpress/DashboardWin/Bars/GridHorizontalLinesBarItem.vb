' Plain stand-in for DevExpress.DashboardWin.Bars.GridHorizontalLinesBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class GridHorizontalLinesBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
