' Plain stand-in for DevExpress.DashboardWin.Bars.FileSaveBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class FileSaveBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
