' Plain stand-in for DevExpress.DashboardCommon.Dashboard: a plain class that holds no dashboard layout.
Namespace DevExpress.DashboardCommon
    Public Class Dashboard
    End Class
End Namespace
