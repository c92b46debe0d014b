' Plain stand-in for DevExpress.DashboardCommon.Dashboard: a plain class, dashboard layouts are not rebuilt.
Namespace DevExpress.DashboardCommon
    Public Class Dashboard
    End Class
End Namespace
