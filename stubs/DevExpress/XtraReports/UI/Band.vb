' Plain stand-in for DevExpress.XtraReports.UI.Band: a report element holding the elements of one part of the page.
Namespace DevExpress.XtraReports.UI
    Public Class Band
        Inherits XRControl
    End Class
End Namespace
