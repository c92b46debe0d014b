' Plain stand-in for DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs: EventArgs with its handler delegate.
Namespace DevExpress.XtraGrid.Views.Tile
    Public Delegate Sub TileViewItemClickEventHandler(sender As Object, e As TileViewItemClickEventArgs)

    Public Class TileViewItemClickEventArgs
        Inherits EventArgs

        Public Sub New(item As TileViewItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As TileViewItem
    End Class
End Namespace
