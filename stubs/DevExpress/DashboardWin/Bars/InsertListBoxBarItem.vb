' Plain stand-in for DevExpress.DashboardWin.Bars.InsertListBoxBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class InsertListBoxBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
