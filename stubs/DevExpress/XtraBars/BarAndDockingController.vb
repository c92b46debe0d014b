' Plain stand-in for DevExpress.XtraBars.BarAndDockingController: a plain component.
Namespace DevExpress.XtraBars
    Public Class BarAndDockingController
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class
End Namespace
