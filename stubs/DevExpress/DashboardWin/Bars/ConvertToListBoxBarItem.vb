' Plain stand-in for DevExpress.DashboardWin.Bars.ConvertToListBoxBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ConvertToListBoxBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
