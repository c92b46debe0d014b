' Plain stand-in for DevExpress.XtraReports.UI.BottomMarginBand: a Band.
Namespace DevExpress.XtraReports.UI
    Public Class BottomMarginBand
        Inherits Band
    End Class
End Namespace
