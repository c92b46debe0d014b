' Plain stand-in for DevExpress.DashboardWin.Bars.UseLocalColorsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class UseLocalColorsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
