' Plain stand-in for DevExpress.XtraGrid.Views.BandedGrid.GridBand: a plain component.
Namespace DevExpress.XtraGrid.Views.BandedGrid
    Public Class GridBand
        Inherits Component
    End Class
End Namespace
