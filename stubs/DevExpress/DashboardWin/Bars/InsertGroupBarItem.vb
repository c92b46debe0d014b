' Plain stand-in for DevExpress.DashboardWin.Bars.InsertGroupBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class InsertGroupBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
