' Plain stand-in for DevExpress.XtraReports.UI.DetailBand: a Band.
Namespace DevExpress.XtraReports.UI
    Public Class DetailBand
        Inherits Band
    End Class
End Namespace
