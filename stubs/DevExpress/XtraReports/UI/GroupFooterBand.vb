' Plain stand-in for DevExpress.XtraReports.UI.GroupFooterBand: a Band.
Namespace DevExpress.XtraReports.UI
    Public Class GroupFooterBand
        Inherits Band
    End Class
End Namespace
