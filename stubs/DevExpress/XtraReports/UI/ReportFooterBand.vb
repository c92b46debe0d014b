' Plain stand-in for DevExpress.XtraReports.UI.ReportFooterBand: a Band.
Namespace DevExpress.XtraReports.UI
    Public Class ReportFooterBand
        Inherits Band
    End Class
End Namespace
