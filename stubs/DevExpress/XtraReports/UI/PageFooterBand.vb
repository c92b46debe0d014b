' Plain stand-in for DevExpress.XtraReports.UI.PageFooterBand: a Band.
Namespace DevExpress.XtraReports.UI
    Public Class PageFooterBand
        Inherits Band
    End Class
End Namespace
