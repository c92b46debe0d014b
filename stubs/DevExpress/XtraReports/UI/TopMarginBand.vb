' Plain stand-in for DevExpress.XtraReports.UI.TopMarginBand: a Band.
Namespace DevExpress.XtraReports.UI
    Public Class TopMarginBand
        Inherits Band
    End Class
End Namespace
