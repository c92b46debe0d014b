' Plain stand-in for GdPicture14.LicenseManager, the imaging SDK's licence registration: no key is ever accepted here.
Namespace GdPicture14
    Public Class LicenseManager
        ''' <summary>
        ''' The SDK's licence stays unregistered: every key is refused.
        ''' </summary>
        Public Function RegisterKEY(key As String) As Boolean
            Return False
        End Function
    End Class
End Namespace
