' Plain stand-in for DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs: EventArgs with its handler delegate.
Namespace DevExpress.XtraGrid.Views.Grid
    Public Delegate Sub CustomRowCellEditEventHandler(sender As Object, e As CustomRowCellEditEventArgs)

    Public Class CustomRowCellEditEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, column As DevExpress.XtraGrid.Columns.GridColumn)
            Me.RowHandle = rowHandle
            Me.Column = column
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As DevExpress.XtraGrid.Columns.GridColumn
        ''' <summary>
        ''' A chosen editor is ignored here; DevExpress edits with it.
        ''' </summary>
        Public Property RepositoryItem As DevExpress.XtraEditors.Repository.RepositoryItem
    End Class
End Namespace
