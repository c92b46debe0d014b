' Plain stand-in for DevExpress.XtraReports.UI.XRTable: a report element holding rows.
Namespace DevExpress.XtraReports.UI
    Public Class XRTable
        Inherits XRControl

        Public ReadOnly Property Rows As New List(Of XRTableRow)
    End Class
End Namespace
