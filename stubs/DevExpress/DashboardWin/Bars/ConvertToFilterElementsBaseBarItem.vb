' Plain stand-in for DevExpress.DashboardWin.Bars.ConvertToFilterElementsBaseBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ConvertToFilterElementsBaseBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
