' Plain stand-in for DevExpress.DashboardWin.Bars.InsertPiesBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class InsertPiesBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
