' Plain stand-in for DevExpress.XtraReports.UI.CalculatedField: a plain component holding a field's name and expression.
Namespace DevExpress.XtraReports.UI
    Public Class CalculatedField
        Inherits Component

        Public Property Name As String = ""
        Public Property Expression As String = ""
        Public Property DataMember As String = ""
    End Class
End Namespace
