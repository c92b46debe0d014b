' Plain stand-in for DevExpress.DashboardWin.Bars.InsertImagesBarSubItem: a BarSubItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class InsertImagesBarSubItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
