' Plain stand-in for DevExpress.DashboardWin.DashboardDesigner: an empty UserControl, the dashboard designer engine is not rebuilt.
Namespace DevExpress.DashboardWin
    Public Class DashboardDesigner
        Inherits UserControl
    End Class
End Namespace
