' Plain stand-in for DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn: .
Namespace DevExpress.XtraGrid.Views.BandedGrid
    Public Class BandedGridColumn
        Inherits DevExpress.XtraGrid.Columns.GridColumn
    End Class
End Namespace
