' Plain stand-in for DevExpress.XtraGrid.Views.Base.SelectionChangedEventArgs: EventArgs with its handler delegate.
Namespace DevExpress.XtraGrid.Views.Base
    Public Delegate Sub SelectionChangedEventHandler(sender As Object, e As SelectionChangedEventArgs)

    Public Class SelectionChangedEventArgs
        Inherits EventArgs

        ''' <summary>
        ''' Only the row is kept here; DevExpress also gives an Action.
        ''' </summary>
        Public Sub New(controllerRow As Integer)
            Me.ControllerRow = controllerRow
        End Sub

        Public ReadOnly Property ControllerRow As Integer
    End Class
End Namespace
