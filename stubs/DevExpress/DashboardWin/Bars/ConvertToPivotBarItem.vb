' Plain stand-in for DevExpress.DashboardWin.Bars.ConvertToPivotBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ConvertToPivotBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
