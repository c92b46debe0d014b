' Plain stand-in for DevExpress.DashboardWin.Bars.EditExcelDataSourceBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class EditExcelDataSourceBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
