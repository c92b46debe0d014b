' Plain stand-in for DevExpress.XtraReports.UI.XRBarCode: a report element.
Namespace DevExpress.XtraReports.UI
    Public Class XRBarCode
        Inherits XRControl
    End Class
End Namespace
