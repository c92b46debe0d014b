' Plain stand-in for DevExpress.Utils.ImageCollection: a plain component.
Namespace DevExpress.Utils
    Public Class ImageCollection
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class
End Namespace
