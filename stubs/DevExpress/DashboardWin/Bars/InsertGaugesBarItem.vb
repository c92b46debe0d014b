' Plain stand-in for DevExpress.DashboardWin.Bars.InsertGaugesBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class InsertGaugesBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
