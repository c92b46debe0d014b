' Plain stand-in for DevExpress.XtraReports.UI.PageHeaderBand: a Band.
Namespace DevExpress.XtraReports.UI
    Public Class PageHeaderBand
        Inherits Band
    End Class
End Namespace
