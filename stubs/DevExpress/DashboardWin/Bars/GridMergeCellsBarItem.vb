' Plain stand-in for DevExpress.DashboardWin.Bars.GridMergeCellsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class GridMergeCellsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
