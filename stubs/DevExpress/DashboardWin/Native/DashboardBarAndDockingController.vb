' Plain stand-in for DevExpress.DashboardWin.Native.DashboardBarAndDockingController: a Component with no behaviour.
Namespace DevExpress.DashboardWin.Native
    Public Class DashboardBarAndDockingController
        Inherits Component
    End Class
End Namespace
