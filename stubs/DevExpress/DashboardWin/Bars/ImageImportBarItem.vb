' Plain stand-in for DevExpress.DashboardWin.Bars.ImageImportBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ImageImportBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
