' Plain stand-in for DevExpress.XtraBars.Ribbon.ApplicationMenu: a plain component.
Namespace DevExpress.XtraBars.Ribbon
    Public Class ApplicationMenu
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class
End Namespace
