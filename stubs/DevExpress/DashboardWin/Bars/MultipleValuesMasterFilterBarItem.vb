' Plain stand-in for DevExpress.DashboardWin.Bars.MultipleValuesMasterFilterBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class MultipleValuesMasterFilterBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
