' Plain stand-in for DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView: a BandedGridView.
Namespace DevExpress.XtraGrid.Views.BandedGrid
    Public Class AdvBandedGridView
        Inherits BandedGridView
    End Class
End Namespace
