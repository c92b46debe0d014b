' Plain stand-in for DevExpress.DashboardWin.Bars.MapDefaultShapefileBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class MapDefaultShapefileBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
