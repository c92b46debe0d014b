' Plain stand-in for DevExpress.XtraMap.MapControl: an empty Panel, map drawing is not rebuilt.
Namespace DevExpress.XtraMap
    Public Class MapControl
        Inherits Panel

        Public Event MapItemClick As EventHandler
    End Class
End Namespace
