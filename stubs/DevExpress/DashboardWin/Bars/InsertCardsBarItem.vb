' Plain stand-in for DevExpress.DashboardWin.Bars.InsertCardsBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class InsertCardsBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
