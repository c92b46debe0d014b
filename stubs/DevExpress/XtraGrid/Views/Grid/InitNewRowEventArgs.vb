' Plain stand-in for DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs: EventArgs with its handler delegate.
Namespace DevExpress.XtraGrid.Views.Grid
    Public Delegate Sub InitNewRowEventHandler(sender As Object, e As InitNewRowEventArgs)

    Public Class InitNewRowEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub

        Public ReadOnly Property RowHandle As Integer
    End Class
End Namespace
