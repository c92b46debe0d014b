' Plain stand-in for DevExpress.XtraReports.UI.DetailReportBand: an XtraReportBase.
Namespace DevExpress.XtraReports.UI
    Public Class DetailReportBand
        Inherits XtraReportBase
    End Class
End Namespace
