Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CalculatorForm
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

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents B3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BDot As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents B0 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BMinus As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BSum As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.B7 = New DevExpress.XtraEditors.SimpleButton()
        Me.B8 = New DevExpress.XtraEditors.SimpleButton()
        Me.B9 = New DevExpress.XtraEditors.SimpleButton()
        Me.BSum = New DevExpress.XtraEditors.SimpleButton()
        Me.B4 = New DevExpress.XtraEditors.SimpleButton()
        Me.B5 = New DevExpress.XtraEditors.SimpleButton()
        Me.B6 = New DevExpress.XtraEditors.SimpleButton()
        Me.BMinus = New DevExpress.XtraEditors.SimpleButton()
        Me.B1 = New DevExpress.XtraEditors.SimpleButton()
        Me.B2 = New DevExpress.XtraEditors.SimpleButton()
        Me.B3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.B0 = New DevExpress.XtraEditors.SimpleButton()
        Me.BDot = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(4, 4)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(236, 20)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        '
        'B7
        '
        Me.B7.Location = New System.Drawing.Point(4, 30)
        Me.B7.Name = "B7"
        Me.B7.Size = New System.Drawing.Size(56, 36)
        Me.B7.Text = "B7"
        Me.PanelControl1.Controls.Add(Me.B7)
        '
        'B8
        '
        Me.B8.Location = New System.Drawing.Point(64, 30)
        Me.B8.Name = "B8"
        Me.B8.Size = New System.Drawing.Size(56, 36)
        Me.B8.Text = "B8"
        Me.PanelControl1.Controls.Add(Me.B8)
        '
        'B9
        '
        Me.B9.Location = New System.Drawing.Point(124, 30)
        Me.B9.Name = "B9"
        Me.B9.Size = New System.Drawing.Size(56, 36)
        Me.B9.Text = "B9"
        Me.PanelControl1.Controls.Add(Me.B9)
        '
        'BSum
        '
        Me.BSum.Location = New System.Drawing.Point(184, 30)
        Me.BSum.Name = "BSum"
        Me.BSum.Size = New System.Drawing.Size(56, 36)
        Me.BSum.Text = "BSum"
        Me.PanelControl1.Controls.Add(Me.BSum)
        '
        'B4
        '
        Me.B4.Location = New System.Drawing.Point(4, 70)
        Me.B4.Name = "B4"
        Me.B4.Size = New System.Drawing.Size(56, 36)
        Me.B4.Text = "B4"
        Me.PanelControl1.Controls.Add(Me.B4)
        '
        'B5
        '
        Me.B5.Location = New System.Drawing.Point(64, 70)
        Me.B5.Name = "B5"
        Me.B5.Size = New System.Drawing.Size(56, 36)
        Me.B5.Text = "B5"
        Me.PanelControl1.Controls.Add(Me.B5)
        '
        'B6
        '
        Me.B6.Location = New System.Drawing.Point(124, 70)
        Me.B6.Name = "B6"
        Me.B6.Size = New System.Drawing.Size(56, 36)
        Me.B6.Text = "B6"
        Me.PanelControl1.Controls.Add(Me.B6)
        '
        'BMinus
        '
        Me.BMinus.Location = New System.Drawing.Point(184, 70)
        Me.BMinus.Name = "BMinus"
        Me.BMinus.Size = New System.Drawing.Size(56, 36)
        Me.BMinus.Text = "BMinus"
        Me.PanelControl1.Controls.Add(Me.BMinus)
        '
        'B1
        '
        Me.B1.Location = New System.Drawing.Point(4, 110)
        Me.B1.Name = "B1"
        Me.B1.Size = New System.Drawing.Size(56, 36)
        Me.B1.Text = "B1"
        Me.PanelControl1.Controls.Add(Me.B1)
        '
        'B2
        '
        Me.B2.Location = New System.Drawing.Point(64, 110)
        Me.B2.Name = "B2"
        Me.B2.Size = New System.Drawing.Size(56, 36)
        Me.B2.Text = "B2"
        Me.PanelControl1.Controls.Add(Me.B2)
        '
        'B3
        '
        Me.B3.Location = New System.Drawing.Point(124, 110)
        Me.B3.Name = "B3"
        Me.B3.Size = New System.Drawing.Size(56, 36)
        Me.B3.Text = "B3"
        Me.PanelControl1.Controls.Add(Me.B3)
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(184, 110)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(56, 36)
        Me.SimpleButton1.Text = "SimpleButton1"
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        '
        'B0
        '
        Me.B0.Location = New System.Drawing.Point(4, 150)
        Me.B0.Name = "B0"
        Me.B0.Size = New System.Drawing.Size(56, 36)
        Me.B0.Text = "B0"
        Me.PanelControl1.Controls.Add(Me.B0)
        '
        'BDot
        '
        Me.BDot.Location = New System.Drawing.Point(64, 150)
        Me.BDot.Name = "BDot"
        Me.BDot.Size = New System.Drawing.Size(56, 36)
        Me.BDot.Text = "BDot"
        Me.PanelControl1.Controls.Add(Me.BDot)
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(124, 150)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(56, 36)
        Me.SimpleButton2.Text = "SimpleButton2"
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(184, 150)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(56, 36)
        Me.SimpleButton3.Text = "SimpleButton3"
        Me.PanelControl1.Controls.Add(Me.SimpleButton3)
        '
        'PanelControl1
        '
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Name = "PanelControl1"
        '
        'CalculatorForm
        '
        Me.ClientSize = New System.Drawing.Size(248, 200)
        Me.Controls.Add(Me.PanelControl1)
        Me.KeyPreview = True
        Me.Name = "CalculatorForm"
        Me.Text = "CalculatorForm"
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
End Namespace
