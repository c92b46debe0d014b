' Plain stand-in for DevExpress.XtraReports.UI.XRTableCell: a report element.
Namespace DevExpress.XtraReports.UI
    Public Class XRTableCell
        Inherits XRLabel
    End Class
End Namespace
