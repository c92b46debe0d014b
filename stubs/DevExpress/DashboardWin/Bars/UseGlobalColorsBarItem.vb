' Plain stand-in for DevExpress.DashboardWin.Bars.UseGlobalColorsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class UseGlobalColorsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
