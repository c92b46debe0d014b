' Plain stand-in for DevExpress.DashboardWin.Bars.PivotShowColumnTotalsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PivotShowColumnTotalsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
