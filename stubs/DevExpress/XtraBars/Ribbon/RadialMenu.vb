' Plain stand-in for DevExpress.XtraBars.Ribbon.RadialMenu: a plain component.
Namespace DevExpress.XtraBars.Ribbon
    Public Class RadialMenu
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class
End Namespace
