' Plain stand-in for DevExpress.DashboardWin.Bars.RangeFilterEditDateTimePeriodsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class RangeFilterEditDateTimePeriodsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
