' Plain stand-in for DevExpress.DashboardWin.Bars.PivotAutoExpandRowBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PivotAutoExpandRowBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
