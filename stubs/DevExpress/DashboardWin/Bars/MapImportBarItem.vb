' Plain stand-in for DevExpress.DashboardWin.Bars.MapImportBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class MapImportBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
