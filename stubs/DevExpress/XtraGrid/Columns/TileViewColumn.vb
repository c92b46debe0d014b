' Plain stand-in for DevExpress.XtraGrid.Columns.TileViewColumn: a GridColumn of a TileView.
Namespace DevExpress.XtraGrid.Columns
    Public Class TileViewColumn
        Inherits GridColumn
    End Class
End Namespace
