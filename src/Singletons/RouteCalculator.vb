' Keeps a DevExpress Bing route data provider together with a route-in-progress flag and a
' distance in kilometres, which start at False and 0.
Imports DevExpress.XtraMap
Namespace Singletons
Public NotInheritable Class RouteCalculator
    ''' <summary>
    ''' The rdpRuta field initializer runs before this constructor body, so the provider already
    ''' exists when its key is assigned.
    ''' </summary>
    Public Sub New()
        rdpRuta.BingKey = "YOUR_BING_MAPS_KEY"
    End Sub

    'Obtener Ruta
    Dim rdpRuta As New BingRouteDataProvider()

    'Flags
    Private _ObteniendoRuta As Boolean = 0

    Public Property ObteniendoRuta() As Boolean
        Get
            Return _ObteniendoRuta
        End Get

        Set(ByVal value As Boolean)
            _ObteniendoRuta = value
        End Set
    End Property

    Private _Kilómetros As Double = 0
    Public Property Kilometros() As Double
        Get
            Return _Kilómetros
        End Get

        Set(ByVal value As Double)
            _Kilómetros = value
        End Set
    End Property

End Class
End Namespace
