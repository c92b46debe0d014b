' Plain stand-in for DevExpress.Utils.DefaultToolTipController: a plain component.
Namespace DevExpress.Utils
    Public Class DefaultToolTipController
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class
End Namespace
