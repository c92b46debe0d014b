' Plain stand-in for DevExpress.XtraTabbedMdi.XtraTabbedMdiManager: a plain component that leaves MDI children to the Form and raises PageAdded for each.
Namespace DevExpress.XtraTabbedMdi
    Public Class XtraTabbedMdiManager
        Inherits Component

        Private _mdiParent As Form

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Event PageAdded As EventHandler

        Public Property MdiParent As Form
            Get
                Return _mdiParent
            End Get
            Set(value As Form)
                _mdiParent = value
                If value Is Nothing Then Return
                value.IsMdiContainer = True
                For Each client In value.Controls.OfType(Of MdiClient)()
                    AddHandler client.ControlAdded, Sub(s, e) RaiseEvent PageAdded(e.Control, EventArgs.Empty)
                Next
            End Set
        End Property
    End Class
End Namespace
