' Plain stand-in for DevExpress.XtraGauges.Win.Gauges.Digital.DigitalGauge: a Component whose text its GaugeControl writes.
Namespace DevExpress.XtraGauges.Win.Gauges.Digital
    Public Class DigitalGauge
        Inherits Component

        Private _text As String = ""
        Friend Owner As GaugeControl

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property
    End Class
End Namespace
