' Plain stand-in for DevExpress.XtraGrid.Views.BandedGrid.GridBand: .
Namespace DevExpress.XtraGrid.Views.BandedGrid
    Public Class GridBand
        Inherits Component
    End Class
End Namespace
