' Plain stand-in for DevExpress.DashboardWin.Bars.AddCalculatedFieldBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class AddCalculatedFieldBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
