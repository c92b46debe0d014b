' Plain stand-in for DevExpress.XtraScheduler.SchedulerControl: an empty Panel, the scheduling views are not rebuilt.
Namespace DevExpress.XtraScheduler
    Public Class SchedulerControl
        Inherits Panel

        Public Event EditAppointmentFormShowing As EventHandler
    End Class
End Namespace
