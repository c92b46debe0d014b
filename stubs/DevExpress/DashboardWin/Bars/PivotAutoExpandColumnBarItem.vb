' Plain stand-in for DevExpress.DashboardWin.Bars.PivotAutoExpandColumnBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PivotAutoExpandColumnBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
