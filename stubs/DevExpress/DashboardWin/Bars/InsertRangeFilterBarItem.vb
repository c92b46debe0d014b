' Plain stand-in for DevExpress.DashboardWin.Bars.InsertRangeFilterBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class InsertRangeFilterBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
