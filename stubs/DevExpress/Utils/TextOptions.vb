' Plain stand-in for DevExpress.Utils.TextOptions: a plain class holding text alignment and wrapping.
Namespace DevExpress.Utils
    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property Trimming As Trimming
        Public Property WordWrap As WordWrap
    End Class
End Namespace
