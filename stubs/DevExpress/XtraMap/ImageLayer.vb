' Plain stand-in for DevExpress.XtraMap.ImageLayer: a Component that shows no map images.
Namespace DevExpress.XtraMap
    Public Class ImageLayer
        Inherits Component
    End Class
End Namespace
