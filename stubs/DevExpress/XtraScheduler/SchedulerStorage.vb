' Plain stand-in for DevExpress.XtraScheduler.SchedulerStorage: a Component, the appointment store is not rebuilt.
Namespace DevExpress.XtraScheduler
    Public Class SchedulerStorage
        Inherits Component

        Public Event AppointmentChanging As EventHandler
    End Class
End Namespace
