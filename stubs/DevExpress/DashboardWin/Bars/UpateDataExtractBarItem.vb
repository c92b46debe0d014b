' Plain stand-in for DevExpress.DashboardWin.Bars.UpateDataExtractBarItem: a BarButtonItem with no command of its own.
Namespace DevExpress.DashboardWin.Bars
    Public Class UpateDataExtractBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
