' Defines a plain data holder for one certificate: its validity range, subject, IsSellos flag and
' FullDataString text.
Namespace Singletons
Public NotInheritable Class CertificateModels
    ''' <summary>
    ''' Nested, so other code names it CertificateModels.CertificateInfo.
    ''' </summary>
    Public NotInheritable Class CertificateInfo

        Public Property ValidoHasta As Date
        Public Property ValidoDesde As Date
        Public Property Subject As String
        Public Property IsSellos As Boolean
        Public Property FullDataString As String

    End Class
End Class
End Namespace
