' Plain stand-in for DevExpress.Utils.Svg.SvgImage: a plain class holding an image.
Namespace DevExpress.Utils.Svg
    Public Class SvgImage
    End Class
End Namespace
