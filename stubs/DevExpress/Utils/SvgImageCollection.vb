' Plain stand-in for DevExpress.Utils.SvgImageCollection: a plain component holding images under their keys.
Namespace DevExpress.Utils
    Public Class SvgImageCollection
        Inherits Component

        Private ReadOnly _images As New Dictionary(Of String, Svg.SvgImage)

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub Add(key As String, image As Svg.SvgImage)
            _images(key) = image
        End Sub

        Public ReadOnly Property Keys As IEnumerable(Of String)
            Get
                Return _images.Keys
            End Get
        End Property
    End Class
End Namespace
