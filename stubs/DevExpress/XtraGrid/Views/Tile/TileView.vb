' Plain stand-in for DevExpress.XtraGrid.Views.Tile.TileView: a column view over the GridControl's DataGridView whose cell clicks are item clicks.
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Tile
    Public Class TileView
        Inherits ColumnView

        Public Event ItemClick As TileViewItemClickEventHandler

        Protected Overrides Sub Attach(grid As GridControl)
            MyBase.Attach(grid)
            AddHandler grid.CellClick, AddressOf Grid_CellClick
        End Sub

        Protected Overrides Sub Detach(grid As GridControl)
            MyBase.Detach(grid)
            RemoveHandler grid.CellClick, AddressOf Grid_CellClick
        End Sub

        ''' <summary>
        ''' Any click on a cell of a data row counts as an item click here, whereas the real
        ''' TileView raises ItemClick when a tile is clicked.
        ''' </summary>
        Private Sub Grid_CellClick(sender As Object, e As DataGridViewCellEventArgs)
            If IsShown AndAlso IsDataRow(e.RowIndex) Then RaiseEvent ItemClick(Me, New TileViewItemClickEventArgs(New TileViewItem(e.RowIndex)))
        End Sub
    End Class
End Namespace
