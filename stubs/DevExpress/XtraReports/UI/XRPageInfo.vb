' Plain stand-in for DevExpress.XtraReports.UI.XRPageInfo: a report element.
Namespace DevExpress.XtraReports.UI
    Public Class XRPageInfo
        Inherits XRControl
    End Class
End Namespace
