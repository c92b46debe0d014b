' Plain stand-in for DevExpress.Utils.FormatInfo: a plain class holding a format string.
Namespace DevExpress.Utils
    Public Class FormatInfo
        Public Property FormatString As String = ""
    End Class
End Namespace
