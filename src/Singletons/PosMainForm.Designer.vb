Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PosMainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Status = New DevExpress.XtraBars.BarStaticItem()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.ConStatus = New DevExpress.XtraBars.BarButtonItem()
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.SimpleButton44 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton45 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton46 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton47 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton48 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton49 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton50 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton51 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton52 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton53 = New DevExpress.XtraEditors.SimpleButton()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'Status
        '
        Me.Status.Caption = "Status"
        Me.Status.Name = "Status"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'ConStatus
        '
        Me.ConStatus.Caption = "ConStatus"
        Me.ConStatus.Name = "ConStatus"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.Status, Me.BarButtonItem1, Me.ConStatus, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6})
        Me.RibbonControl1.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.Status)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ConStatus)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Name = "LayoutControl1"
        '
        'TextEdit2
        '
        Me.TextEdit2.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextEdit2.Name = "TextEdit2"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureEdit1.Name = "PictureEdit1"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Text = "SimpleButton1"
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton1.Name = "SimpleButton1"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Text = "SimpleButton2"
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton2.Name = "SimpleButton2"
        '
        'PictureEdit2
        '
        Me.PictureEdit2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureEdit2.Name = "PictureEdit2"
        '
        'SimpleButton44
        '
        Me.SimpleButton44.Text = "SimpleButton44"
        Me.SimpleButton44.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton44.Name = "SimpleButton44"
        '
        'SimpleButton45
        '
        Me.SimpleButton45.Text = "SimpleButton45"
        Me.SimpleButton45.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton45.Name = "SimpleButton45"
        '
        'SimpleButton46
        '
        Me.SimpleButton46.Text = "SimpleButton46"
        Me.SimpleButton46.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton46.Name = "SimpleButton46"
        '
        'SimpleButton47
        '
        Me.SimpleButton47.Text = "SimpleButton47"
        Me.SimpleButton47.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton47.Name = "SimpleButton47"
        '
        'SimpleButton48
        '
        Me.SimpleButton48.Text = "SimpleButton48"
        Me.SimpleButton48.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton48.Name = "SimpleButton48"
        '
        'SimpleButton49
        '
        Me.SimpleButton49.Text = "SimpleButton49"
        Me.SimpleButton49.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton49.Name = "SimpleButton49"
        '
        'SimpleButton50
        '
        Me.SimpleButton50.Text = "SimpleButton50"
        Me.SimpleButton50.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton50.Name = "SimpleButton50"
        '
        'SimpleButton51
        '
        Me.SimpleButton51.Text = "SimpleButton51"
        Me.SimpleButton51.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton51.Name = "SimpleButton51"
        '
        'SimpleButton52
        '
        Me.SimpleButton52.Text = "SimpleButton52"
        Me.SimpleButton52.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton52.Name = "SimpleButton52"
        '
        'SimpleButton53
        '
        Me.SimpleButton53.Text = "SimpleButton53"
        Me.SimpleButton53.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton53.Name = "SimpleButton53"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Text = "SimpleButton3"
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.LayoutControl1.Controls.Add(Me.TextEdit2)
        Me.LayoutControl1.Controls.Add(Me.PictureEdit1)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton1)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton2)
        Me.LayoutControl1.Controls.Add(Me.PictureEdit2)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton44)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton45)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton46)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton47)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton48)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton49)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton50)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton51)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton52)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton53)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton3)
        '
        'PosMainForm
        '
        Me.ClientSize = New System.Drawing.Size(1200, 720)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Ribbon = Me.RibbonControl1
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Name = "PosMainForm"
        Me.Text = "PosMainForm"
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ConStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PictureEdit2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SimpleButton44 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton45 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton46 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton47 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton48 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton49 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton50 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton51 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton52 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton53 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
