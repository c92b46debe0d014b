' Plain stand-in for DevExpress.XtraReports.UI.XRSubreport: a report element holding another report.
Namespace DevExpress.XtraReports.UI
    Public Class XRSubreport
        Inherits XRControl

        Public Property ReportSource As XtraReport
    End Class
End Namespace
