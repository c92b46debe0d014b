' Plain stand-in for DevExpress.DashboardWin.Bars.PivotInitialStateBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class PivotInitialStateBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
