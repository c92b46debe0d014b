' Plain stand-in for DevExpress.DashboardWin.Bars.TransposeItemBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class TransposeItemBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
