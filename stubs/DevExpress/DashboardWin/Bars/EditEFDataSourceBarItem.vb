' Plain stand-in for DevExpress.DashboardWin.Bars.EditEFDataSourceBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class EditEFDataSourceBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
