' Plain stand-in for DevExpress.DashboardWin.Bars.InsertGridBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class InsertGridBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
