' Plain stand-in for DevExpress.DashboardWin.Bars.FileSaveAsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class FileSaveAsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
