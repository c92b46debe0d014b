' Plain stand-in for DevExpress.DashboardWin.Bars.EditRulesBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class EditRulesBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
