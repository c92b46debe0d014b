' Plain stand-in for DevExpress.XtraGrid.Views.BandedGrid.BandedGridView: a GridView (its bands are not shown).
Namespace DevExpress.XtraGrid.Views.BandedGrid
    Public Class BandedGridView
        Inherits DevExpress.XtraGrid.Views.Grid.GridView
    End Class
End Namespace
