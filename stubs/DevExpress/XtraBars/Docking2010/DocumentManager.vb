' Plain stand-in for DevExpress.XtraBars.Docking2010.DocumentManager: a plain component; MDI children stay with the Form.
Namespace DevExpress.XtraBars.Docking2010
    Public Class DocumentManager
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property MdiParent As Form
        Public Property View As Component

        Public Event ViewChanged As EventHandler
    End Class
End Namespace
