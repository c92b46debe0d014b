' Plain stand-in for DevExpress.XtraBars.Docking.DockManager: a plain component; its panels are plain panels on the form.
Namespace DevExpress.XtraBars.Docking
    Public Class DockManager
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Form As Control
        Public ReadOnly Property RootPanels As New List(Of DockPanel)

        Public Event ActivePanelChanged As EventHandler
        Public Event ClosingPanel As EventHandler
        Public Event StartDocking As EventHandler
    End Class
End Namespace
