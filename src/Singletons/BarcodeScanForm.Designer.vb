Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BarcodeScanForm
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

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.CodigoBarraEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.IDProductoLbl = New DevExpress.XtraEditors.LabelControl()
        Me.CantidadEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.CantidadMaximaLbl = New DevExpress.XtraEditors.LabelControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.NombreProductoLbl = New DevExpress.XtraEditors.LabelControl()
        Me.LoteLbl = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.BarCodeControl2 = New DevExpress.XtraEditors.BarCodeControl()
        Me.BarCodeControl1 = New DevExpress.XtraEditors.BarCodeControl()
        Me.CantidadRequeridaLbl = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BarManager1.DockControls.AddRange(New System.Windows.Forms.Control() {Me.barDockControlTop, Me.barDockControlBottom, Me.barDockControlLeft, Me.barDockControlRight})
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2})
        '
        'Bar2
        '
        Me.Bar2.BarName = "Bar2"
        Me.Bar2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2})
        Me.Bar2.Text = "Bar2"
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.CodigoBarraEdit.Name = "CodigoBarraEdit"
        Me.CodigoBarraEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.IDProductoLbl.Name = "IDProductoLbl"
        Me.IDProductoLbl.Text = "IDProductoLbl"
        Me.IDProductoLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.CantidadEdit.Name = "CantidadEdit"
        Me.CantidadEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "LabelControl2"
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CantidadMaximaLbl.Name = "CantidadMaximaLbl"
        Me.CantidadMaximaLbl.Text = "CantidadMaximaLbl"
        Me.CantidadMaximaLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Text = "SimpleButton2"
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Text = "SimpleButton1"
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Text = "SimpleButton3"
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Text = "SimpleButton4"
        Me.SimpleButton4.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Text = "SimpleButton5"
        Me.SimpleButton5.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Text = "SimpleButton6"
        Me.SimpleButton6.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Text = "SimpleButton7"
        Me.SimpleButton7.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Text = "SimpleButton8"
        Me.SimpleButton8.Dock = System.Windows.Forms.DockStyle.Top
        Me.NombreProductoLbl.Name = "NombreProductoLbl"
        Me.NombreProductoLbl.Text = "NombreProductoLbl"
        Me.NombreProductoLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.LoteLbl.Name = "LoteLbl"
        Me.LoteLbl.Text = "LoteLbl"
        Me.LoteLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "LabelControl3"
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "LabelControl1"
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CantidadRequeridaLbl.Name = "CantidadRequeridaLbl"
        Me.CantidadRequeridaLbl.Text = "CantidadRequeridaLbl"
        Me.CantidadRequeridaLbl.Dock = System.Windows.Forms.DockStyle.Top
        '
        'BarcodeScanForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.CodigoBarraEdit)
        Me.Controls.Add(Me.IDProductoLbl)
        Me.Controls.Add(Me.CantidadEdit)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.CantidadMaximaLbl)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.SimpleButton5)
        Me.Controls.Add(Me.SimpleButton6)
        Me.Controls.Add(Me.SimpleButton7)
        Me.Controls.Add(Me.SimpleButton8)
        Me.Controls.Add(Me.NombreProductoLbl)
        Me.Controls.Add(Me.LoteLbl)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.CantidadRequeridaLbl)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Name = "BarcodeScanForm"
        Me.Text = "BarcodeScanForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents CodigoBarraEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents IDProductoLbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CantidadEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CantidadMaximaLbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents NombreProductoLbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LoteLbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarCodeControl2 As DevExpress.XtraEditors.BarCodeControl
    Friend WithEvents BarCodeControl1 As DevExpress.XtraEditors.BarCodeControl
    Friend WithEvents CantidadRequeridaLbl As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
