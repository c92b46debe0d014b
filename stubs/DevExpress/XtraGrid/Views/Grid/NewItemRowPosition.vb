' Plain stand-in for DevExpress.XtraGrid.Views.Grid.NewItemRowPosition: where a GridView shows the row for a new record.
Namespace DevExpress.XtraGrid.Views.Grid
    Public Enum NewItemRowPosition
        None
        Top
        Bottom
    End Enum
End Namespace
