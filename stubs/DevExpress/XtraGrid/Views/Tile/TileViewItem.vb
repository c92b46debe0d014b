' Plain stand-in for DevExpress.XtraGrid.Views.Tile.TileViewItem: the row handle of a TileView's tile.
Namespace DevExpress.XtraGrid.Views.Tile
    Public Class TileViewItem
        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub

        Public ReadOnly Property RowHandle As Integer
    End Class
End Namespace
