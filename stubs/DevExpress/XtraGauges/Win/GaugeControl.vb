' Plain stand-in for DevExpress.XtraGauges.Win.GaugeControl: a Panel that writes the text of its digital gauges.
Imports DevExpress.XtraGauges.Win.Gauges.Digital

Namespace DevExpress.XtraGauges.Win
    Public Class GaugeControl
        Inherits Panel

        Public ReadOnly Property Gauges As New GaugeCollection(Me)

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim text = String.Join(Environment.NewLine, Gauges.Select(Function(g) g.Text))
            TextRenderer.DrawText(e.Graphics, text, Font, ClientRectangle, ForeColor,
                TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

    ' The gauges a GaugeControl shows; each added gauge repaints its control when its text changes.
    Public Class GaugeCollection
        Inherits ObjectModel.Collection(Of DigitalGauge)

        Private ReadOnly _owner As GaugeControl

        Public Sub New(owner As GaugeControl)
            _owner = owner
        End Sub

        Public Sub AddRange(gauges As DigitalGauge())
            For Each g In gauges
                Add(g)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As DigitalGauge)
            MyBase.InsertItem(index, item)
            item.Owner = _owner
            _owner.Invalidate()
        End Sub
    End Class
End Namespace
