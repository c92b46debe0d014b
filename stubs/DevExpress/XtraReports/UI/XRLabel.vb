' Plain stand-in for DevExpress.XtraReports.UI.XRLabel: a report element.
Namespace DevExpress.XtraReports.UI
    Public Class XRLabel
        Inherits XRControl
    End Class
End Namespace
