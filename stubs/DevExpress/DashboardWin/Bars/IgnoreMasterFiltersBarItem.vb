' Plain stand-in for DevExpress.DashboardWin.Bars.IgnoreMasterFiltersBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class IgnoreMasterFiltersBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
