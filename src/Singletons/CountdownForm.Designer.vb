Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CountdownForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GaugeControl1 As DevExpress.XtraGauges.Win.GaugeControl
    Friend WithEvents digitalGauge3 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalGauge
    Private WithEvents DigitalBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Timer1 As Timer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GaugeControl1 = New DevExpress.XtraGauges.Win.GaugeControl()
        Me.digitalGauge3 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalGauge()
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GaugeControl1
        '
        Me.GaugeControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GaugeControl1.Font = New System.Drawing.Font("Tahoma", 36.0!)
        Me.GaugeControl1.Gauges.AddRange(New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalGauge() {Me.digitalGauge3})
        Me.GaugeControl1.Name = "GaugeControl1"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(320, 40)
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(110, 8)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(100, 25)
        Me.SimpleButton1.Text = "SimpleButton1"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'CountdownForm
        '
        Me.ClientSize = New System.Drawing.Size(320, 160)
        Me.Controls.Add(Me.GaugeControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CountdownForm"
        Me.Text = "CountdownForm"
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
End Namespace
