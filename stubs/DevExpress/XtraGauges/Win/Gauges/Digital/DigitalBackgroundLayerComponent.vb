' Plain stand-in for DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent: a Component with no drawing.
Namespace DevExpress.XtraGauges.Win.Gauges.Digital
    Public Class DigitalBackgroundLayerComponent
        Inherits Component
    End Class
End Namespace
