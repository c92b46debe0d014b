' Plain stand-in for DevExpress.DashboardWin.Bars.UndoBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class UndoBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
