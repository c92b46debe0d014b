' Plain stand-in for DevExpress.XtraBars.Alerter.AlertControl: a plain component.
Namespace DevExpress.XtraBars.Alerter
    Public Class AlertControl
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Event AlertClick As EventHandler
        Public Event FormClosing As EventHandler
    End Class
End Namespace
