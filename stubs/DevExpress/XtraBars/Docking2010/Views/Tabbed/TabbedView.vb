' Plain stand-in for DevExpress.XtraBars.Docking2010.Views.Tabbed.TabbedView: a plain component.
Namespace DevExpress.XtraBars.Docking2010.Views.Tabbed
    Public Class TabbedView
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>
        ''' These events are declared but never raised in this stub, unlike DevExpress, whose tabbed
        ''' view raises them as documents are activated and closed.
        ''' </summary>
        Public Event DocumentActivated As EventHandler
        Public Event DocumentClosed As EventHandler
    End Class
End Namespace
