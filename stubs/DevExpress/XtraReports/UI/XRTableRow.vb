' Plain stand-in for DevExpress.XtraReports.UI.XRTableRow: a report element holding cells.
Namespace DevExpress.XtraReports.UI
    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As New List(Of XRTableCell)
    End Class
End Namespace
