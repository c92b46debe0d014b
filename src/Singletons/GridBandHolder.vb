' Keeps one shared DevExpress grid band in a Friend field, Nothing until assigned.
Imports DevExpress.XtraGrid.Views.BandedGrid



Namespace Singletons
NotInheritable Class GridBandHolder
    Friend Shared GridBand As DevExpress.XtraGrid.Views.BandedGrid.GridBand
End Class
End Namespace
