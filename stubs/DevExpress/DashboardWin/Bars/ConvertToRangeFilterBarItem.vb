' Plain stand-in for DevExpress.DashboardWin.Bars.ConvertToRangeFilterBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class ConvertToRangeFilterBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
