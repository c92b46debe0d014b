' Plain stand-in for DevExpress.XtraReports.UI.XRControl: a plain component holding a report element's name, text and child elements.
Namespace DevExpress.XtraReports.UI
    Public Class XRControl
        Inherits Component

        Public Property Name As String = ""
        Public Property Text As String = ""
        Public ReadOnly Property Controls As New List(Of XRControl)
    End Class
End Namespace
