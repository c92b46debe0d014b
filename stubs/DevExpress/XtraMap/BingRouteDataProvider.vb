' Plain stand-in for DevExpress.XtraMap.BingRouteDataProvider: a Component that holds its key and requests no routes.
Namespace DevExpress.XtraMap
    Public Class BingRouteDataProvider
        Inherits Component

        Public Property BingKey As String
    End Class
End Namespace
