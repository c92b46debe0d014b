' Plain stand-in for DevExpress.XtraMap.BingMapDataProvider: a Component that fetches no map tiles.
Namespace DevExpress.XtraMap
    Public Class BingMapDataProvider
        Inherits Component
    End Class
End Namespace
