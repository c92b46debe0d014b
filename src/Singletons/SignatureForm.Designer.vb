Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SignatureForm
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSaveSignature As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pBoxSignature As System.Windows.Forms.PictureBox
    Friend WithEvents btnClearSignature As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSaveSignature = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClearSignature = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.pBoxSignature = New System.Windows.Forms.PictureBox()
        Me.PanelControl1.SuspendLayout()
        CType(Me.pBoxSignature, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.btnClearSignature)
        Me.PanelControl1.Controls.Add(Me.btnSaveSignature)
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(480, 40)
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(8, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "LabelControl1"
        '
        'btnClearSignature
        '
        Me.btnClearSignature.Location = New System.Drawing.Point(150, 8)
        Me.btnClearSignature.Name = "btnClearSignature"
        Me.btnClearSignature.Size = New System.Drawing.Size(100, 25)
        Me.btnClearSignature.Text = "btnClearSignature"
        '
        'btnSaveSignature
        '
        Me.btnSaveSignature.Location = New System.Drawing.Point(260, 8)
        Me.btnSaveSignature.Name = "btnSaveSignature"
        Me.btnSaveSignature.Size = New System.Drawing.Size(100, 25)
        Me.btnSaveSignature.Text = "btnSaveSignature"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(370, 8)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(100, 25)
        Me.SimpleButton2.Text = "SimpleButton2"
        '
        'pBoxSignature
        '
        Me.pBoxSignature.BackColor = System.Drawing.Color.White
        Me.pBoxSignature.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pBoxSignature.Name = "pBoxSignature"
        Me.pBoxSignature.TabStop = False
        '
        'SignatureForm
        '
        Me.ClientSize = New System.Drawing.Size(480, 240)
        Me.Controls.Add(Me.pBoxSignature)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "SignatureForm"
        Me.Text = "SignatureForm"
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.pBoxSignature, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

End Class
End Namespace
