' Plain stand-in for the RowDeleting event's arguments of a DevExpress grid view: CancelEventArgs with its handler delegate.
Namespace DevExpress.XtraGrid.Views.Base
    Public Delegate Sub RowDeletingEventHandler(sender As Object, e As RowDeletingEventArgs)

    Public Class RowDeletingEventArgs
        Inherits CancelEventArgs

        Public Sub New(rowHandle As Integer, row As Object)
            Me.RowHandle = rowHandle
            Me.Row = row
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object
    End Class
End Namespace
