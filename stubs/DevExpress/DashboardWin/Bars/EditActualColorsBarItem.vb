' Plain stand-in for DevExpress.DashboardWin.Bars.EditActualColorsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class EditActualColorsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
