' Plain stand-in for DevExpress.XtraReports.UI.GroupHeaderBand: a Band.
Namespace DevExpress.XtraReports.UI
    Public Class GroupHeaderBand
        Inherits Band
    End Class
End Namespace
