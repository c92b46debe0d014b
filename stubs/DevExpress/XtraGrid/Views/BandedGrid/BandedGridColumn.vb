' Plain stand-in for DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn: a GridColumn.
Namespace DevExpress.XtraGrid.Views.BandedGrid
    Public Class BandedGridColumn
        Inherits DevExpress.XtraGrid.Columns.GridColumn
    End Class
End Namespace
