' Plain stand-in for DevExpress.XtraGrid.Columns.TileViewColumn: .
Namespace DevExpress.XtraGrid.Columns
    Public Class TileViewColumn
        Inherits GridColumn
    End Class
End Namespace
