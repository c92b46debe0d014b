' Plain stand-in for DevExpress.DashboardWin.Bars.InsertPivotBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class InsertPivotBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
