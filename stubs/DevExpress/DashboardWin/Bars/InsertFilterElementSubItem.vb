' Plain stand-in for DevExpress.DashboardWin.Bars.InsertFilterElementSubItem: a BarSubItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class InsertFilterElementSubItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
