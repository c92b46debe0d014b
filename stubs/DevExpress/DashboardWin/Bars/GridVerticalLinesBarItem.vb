' Plain stand-in for DevExpress.DashboardWin.Bars.GridVerticalLinesBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class GridVerticalLinesBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
