' Plain stand-in for DevExpress.XtraReports.UI.XRChart: a report element.
Namespace DevExpress.XtraReports.UI
    Public Class XRChart
        Inherits XRControl
    End Class
End Namespace
