' Plain stand-in for DevExpress.DashboardWin.Bars.RedoBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class RedoBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
