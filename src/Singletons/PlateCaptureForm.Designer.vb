Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlateCaptureForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pictureBox2 = New System.Windows.Forms.PictureBox()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.panelContainer2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPlaca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPais = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImagen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.DockPanel4 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel4_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.MaxFPS = New DevExpress.XtraEditors.SpinEdit()
        Me.DetectOnMotion = New DevExpress.XtraEditors.CheckEdit()
        Me.MaxHeight = New DevExpress.XtraEditors.SpinEdit()
        Me.MinHeight = New DevExpress.XtraEditors.SpinEdit()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TextoEliminar = New DevExpress.XtraEditors.TextEdit()
        Me.MaxThreads = New DevExpress.XtraEditors.SpinEdit()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LocalizacionTexto = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.StopBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.StartBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ClearBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.MaxLen = New DevExpress.XtraEditors.SpinEdit()
        Me.MinLen = New DevExpress.XtraEditors.SpinEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.MaxRows = New DevExpress.XtraEditors.SpinEdit()
        Me.SaveImagePath = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.RemoveChars = New DevExpress.XtraEditors.CheckEdit()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SaveConfigBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.IndexCam = New DevExpress.XtraEditors.SpinEdit()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DockManager1.Form = Me
        '
        'GridControl1
        '
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemImageEdit1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemPictureEdit1)
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPlaca, Me.colFecha, Me.colPais, Me.colImagen})
        Me.colPlaca.FieldName = "Placa"
        Me.colPlaca.Visible = True
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Visible = True
        Me.colPais.FieldName = "Pais"
        Me.colPais.Visible = True
        Me.colImagen.FieldName = "Imagen"
        Me.colImagen.Visible = True
        Me.LayoutControl1.Root = Me.Root
        Me.Root.Items.Add(Me.LayoutControlItem1)
        Me.LayoutControlItem1.Control = Me.MinHeight
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.Root.Items.Add(Me.LayoutControlItem2)
        Me.LayoutControlItem2.Control = Me.MaxHeight
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.Root.Items.Add(Me.LayoutControlItem3)
        Me.LayoutControlItem3.Control = Me.DetectOnMotion
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.Root.Items.Add(Me.LayoutControlItem4)
        Me.LayoutControlItem4.Control = Me.MaxFPS
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.Root.Items.Add(Me.LayoutControlItem5)
        Me.LayoutControlItem5.Control = Me.MaxThreads
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.Root.Items.Add(Me.LayoutControlItem6)
        Me.LayoutControlItem6.Control = Me.TextoEliminar
        Me.LayoutControlItem6.Text = "LayoutControlItem6"
        Me.Root.Items.Add(Me.LayoutControlItem7)
        Me.LayoutControlItem7.Control = Me.LocalizacionTexto
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.Root.Items.Add(Me.LayoutControlItem8)
        Me.LayoutControlItem8.Control = Me.StartBtn
        Me.LayoutControlItem8.Text = "LayoutControlItem8"
        Me.Root.Items.Add(Me.LayoutControlItem9)
        Me.LayoutControlItem9.Control = Me.StopBtn
        Me.LayoutControlItem9.Text = "LayoutControlItem9"
        Me.Root.Items.Add(Me.LayoutControlItem10)
        Me.LayoutControlItem10.Control = Me.ClearBtn
        Me.LayoutControlItem10.Text = "LayoutControlItem10"
        Me.Root.Items.Add(Me.LayoutControlItem11)
        Me.LayoutControlItem11.Control = Me.MinLen
        Me.LayoutControlItem11.Text = "LayoutControlItem11"
        Me.Root.Items.Add(Me.LayoutControlItem12)
        Me.LayoutControlItem12.Control = Me.MaxLen
        Me.LayoutControlItem12.Text = "LayoutControlItem12"
        Me.Root.Items.Add(Me.LayoutControlItem14)
        Me.LayoutControlItem14.Control = Me.SaveImagePath
        Me.LayoutControlItem14.Text = "LayoutControlItem14"
        Me.Root.Items.Add(Me.LayoutControlItem13)
        Me.LayoutControlItem13.Control = Me.MaxRows
        Me.LayoutControlItem13.Text = "LayoutControlItem13"
        Me.Root.Items.Add(Me.LayoutControlItem15)
        Me.LayoutControlItem15.Control = Me.RemoveChars
        Me.LayoutControlItem15.Text = "LayoutControlItem15"
        Me.Root.Items.Add(Me.LayoutControlItem16)
        Me.LayoutControlItem16.Control = Me.SaveConfigBtn
        Me.LayoutControlItem16.Text = "LayoutControlItem16"
        Me.Root.Items.Add(Me.LayoutControlItem17)
        Me.LayoutControlItem17.Control = Me.IndexCam
        Me.LayoutControlItem17.Text = "LayoutControlItem17"
        Me.Root.Items.Add(Me.LayoutControlItem18)
        Me.LayoutControlItem18.Control = Me.SimpleButton1
        Me.LayoutControlItem18.Text = "LayoutControlItem18"
        Me.pictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel3.Width = 140
        Me.DockPanel3.Text = "DockPanel3"
        Me.DockPanel3_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel1.Width = 140
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel2.Width = 140
        Me.DockPanel2.Text = "DockPanel2"
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelContainer2.Text = "panelContainer2"
        Me.panelContainer1.Text = "panelContainer1"
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel4.Width = 140
        Me.DockPanel4.Text = "DockPanel4"
        Me.DockPanel4_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetectOnMotion.Text = "DetectOnMotion"
        Me.StopBtn.Text = "StopBtn"
        Me.StartBtn.Text = "StartBtn"
        Me.ClearBtn.Text = "ClearBtn"
        Me.RemoveChars.Text = "RemoveChars"
        Me.SaveConfigBtn.Text = "SaveConfigBtn"
        Me.SimpleButton1.Text = "SimpleButton1"
        Me.DockPanel3.Controls.Add(Me.DockPanel3_Container)
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2_Container.Controls.Add(Me.GridControl1)
        Me.DockPanel4.Controls.Add(Me.DockPanel4_Container)
        Me.DockPanel4_Container.Controls.Add(Me.LayoutControl1)
        Me.LayoutControl1.Controls.Add(Me.MaxFPS)
        Me.LayoutControl1.Controls.Add(Me.DetectOnMotion)
        Me.LayoutControl1.Controls.Add(Me.MaxHeight)
        Me.LayoutControl1.Controls.Add(Me.MinHeight)
        Me.LayoutControl1.Controls.Add(Me.TextoEliminar)
        Me.LayoutControl1.Controls.Add(Me.MaxThreads)
        Me.LayoutControl1.Controls.Add(Me.LocalizacionTexto)
        Me.LayoutControl1.Controls.Add(Me.StopBtn)
        Me.LayoutControl1.Controls.Add(Me.StartBtn)
        Me.LayoutControl1.Controls.Add(Me.ClearBtn)
        Me.LayoutControl1.Controls.Add(Me.MaxLen)
        Me.LayoutControl1.Controls.Add(Me.MinLen)
        Me.LayoutControl1.Controls.Add(Me.MaxRows)
        Me.LayoutControl1.Controls.Add(Me.SaveImagePath)
        Me.LayoutControl1.Controls.Add(Me.RemoveChars)
        Me.LayoutControl1.Controls.Add(Me.SaveConfigBtn)
        Me.LayoutControl1.Controls.Add(Me.IndexCam)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton1)
        Me.DockPanel3_Container.Controls.Add(Me.pictureBox2)
        '
        'PlateCaptureForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.pictureBox1)
        Me.Controls.Add(Me.DockPanel3)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.DockPanel4)
        Me.Name = "PlateCaptureForm"
        Me.Text = "PlateCaptureForm"
    End Sub
    Private WithEvents pictureBox1 As System.Windows.Forms.PictureBox
    Private WithEvents pictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents panelContainer2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPlaca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPais As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImagen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemImageEdit
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents DockPanel4 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents MaxFPS As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents DetectOnMotion As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents MaxHeight As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents MinHeight As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextoEliminar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MaxThreads As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LocalizacionTexto As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents StopBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents StartBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ClearBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MaxLen As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents MinLen As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MaxRows As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SaveImagePath As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents RemoveChars As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SaveConfigBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents IndexCam As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
End Class
End Namespace
