Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainMenuForm
    Inherits DevExpress.XtraEditors.XtraForm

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

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DataSet1 = New ElraDor.DataSet1_Principal()
        Me.EmpresasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.UsuarioLbl = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.CargaDS = New System.ComponentModel.BackgroundWorker()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.TileControl1 = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup1 = New DevExpress.XtraEditors.TileGroup()
        Me.ContabilidadBtn = New DevExpress.XtraEditors.TileItem()
        Me.ComprasBtn = New DevExpress.XtraEditors.TileItem()
        Me.VentasBtn = New DevExpress.XtraEditors.TileItem()
        Me.TileItem9 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem8 = New DevExpress.XtraEditors.TileItem()
        Me.Acciones = New DevExpress.XtraEditors.TileGroup()
        Me.TileItem10 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem11 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem12 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem13 = New DevExpress.XtraEditors.TileItem()
        Me.ServerLbl = New DevExpress.XtraEditors.LabelControl()
        Me.TileItem14 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem15 = New DevExpress.XtraEditors.TileItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DefaultToolTipController1 = New DevExpress.Utils.DefaultToolTipController(Me.components)
        Me.TileItem16 = New DevExpress.XtraEditors.TileItem()
        Me.RoomSoftItem = New DevExpress.XtraEditors.TileItem()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.VersionLbl = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.TileItem1 = New DevExpress.XtraEditors.TileItem()
        Me.GasItem = New DevExpress.XtraEditors.TileItem()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.TileItem2 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem3 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem17 = New DevExpress.XtraEditors.TileItem()
        Me.AdminTurnos = New DevExpress.XtraEditors.TileItem()
        Me.EncargadoGrupos = New DevExpress.XtraEditors.TileGroup()
        Me.TileGroup3 = New DevExpress.XtraEditors.TileGroup()
        Me.TileItem18 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem19 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem20 = New DevExpress.XtraEditors.TileItem()
        Me.IxvibexSVG32 = New DevExpress.Utils.SvgImageCollection(Me.components)
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.TileItem21 = New DevExpress.XtraEditors.TileItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colLogo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDEmpresa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreEmpresa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRFC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colControladora = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutViewColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.TileItem4 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem5 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem6 = New DevExpress.XtraEditors.TileItem()
        Me.ActivosFijosBtn = New DevExpress.XtraEditors.TileItem()
        Me.TileItem7 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem22 = New DevExpress.XtraEditors.TileItem()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmpresasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1_Principal"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EmpresasBindingSource
        '
        Me.EmpresasBindingSource.DataMember = "Empresas"
        Me.EmpresasBindingSource.DataSource = Me.DataSet1
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.EmpresasBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1, Me.RepositoryItemMemoEdit1})
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colLogo, Me.colIDEmpresa, Me.colNombreEmpresa, Me.colRFC, Me.colControladora, Me.LayoutViewColumn1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        '
        'colLogo
        '
        Me.colLogo.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.colLogo.FieldName = "Logo"
        Me.colLogo.Name = "colLogo"
        Me.colLogo.Visible = True
        Me.colLogo.VisibleIndex = 0
        '
        'colIDEmpresa
        '
        Me.colIDEmpresa.FieldName = "IDEmpresa"
        Me.colIDEmpresa.Name = "colIDEmpresa"
        Me.colIDEmpresa.Visible = True
        Me.colIDEmpresa.VisibleIndex = 1
        '
        'colNombreEmpresa
        '
        Me.colNombreEmpresa.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colNombreEmpresa.FieldName = "NombreEmpresa"
        Me.colNombreEmpresa.Name = "colNombreEmpresa"
        Me.colNombreEmpresa.Visible = True
        Me.colNombreEmpresa.VisibleIndex = 2
        '
        'colRFC
        '
        Me.colRFC.FieldName = "RFC"
        Me.colRFC.Name = "colRFC"
        Me.colRFC.Visible = True
        Me.colRFC.VisibleIndex = 3
        '
        'colControladora
        '
        Me.colControladora.FieldName = "Controladora"
        Me.colControladora.Name = "colControladora"
        Me.colControladora.Visible = True
        Me.colControladora.VisibleIndex = 4
        '
        'LayoutViewColumn1
        '
        Me.LayoutViewColumn1.FieldName = "LayoutViewColumn1"
        Me.LayoutViewColumn1.Name = "LayoutViewColumn1"
        '
        'TileControl1
        '
        Me.TileControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileControl1.Groups.Add(Me.TileGroup1)
        Me.TileControl1.Groups.Add(Me.Acciones)
        Me.TileControl1.Groups.Add(Me.EncargadoGrupos)
        Me.TileControl1.Groups.Add(Me.TileGroup3)
        Me.TileControl1.Name = "TileControl1"
        '
        'TileGroup1
        '
        Me.TileGroup1.Items.Add(Me.ContabilidadBtn)
        Me.TileGroup1.Items.Add(Me.ComprasBtn)
        Me.TileGroup1.Items.Add(Me.VentasBtn)
        Me.TileGroup1.Items.Add(Me.TileItem9)
        Me.TileGroup1.Items.Add(Me.TileItem8)
        Me.TileGroup1.Items.Add(Me.TileItem16)
        Me.TileGroup1.Items.Add(Me.RoomSoftItem)
        Me.TileGroup1.Items.Add(Me.TileItem1)
        Me.TileGroup1.Items.Add(Me.GasItem)
        Me.TileGroup1.Items.Add(Me.TileItem2)
        Me.TileGroup1.Items.Add(Me.TileItem3)
        Me.TileGroup1.Items.Add(Me.TileItem17)
        Me.TileGroup1.Items.Add(Me.AdminTurnos)
        Me.TileGroup1.Name = "TileGroup1"
        Me.TileGroup1.Text = "TileGroup1"
        '
        'ContabilidadBtn
        '
        Me.ContabilidadBtn.Name = "ContabilidadBtn"
        Me.ContabilidadBtn.Text = "ContabilidadBtn"
        '
        'ComprasBtn
        '
        Me.ComprasBtn.Name = "ComprasBtn"
        Me.ComprasBtn.Text = "ComprasBtn"
        '
        'VentasBtn
        '
        Me.VentasBtn.Name = "VentasBtn"
        Me.VentasBtn.Text = "VentasBtn"
        '
        'TileItem9
        '
        Me.TileItem9.Name = "TileItem9"
        Me.TileItem9.Text = "TileItem9"
        '
        'TileItem8
        '
        Me.TileItem8.Name = "TileItem8"
        Me.TileItem8.Text = "TileItem8"
        '
        'TileItem16
        '
        Me.TileItem16.Name = "TileItem16"
        Me.TileItem16.Text = "TileItem16"
        '
        'RoomSoftItem
        '
        Me.RoomSoftItem.Name = "RoomSoftItem"
        Me.RoomSoftItem.Text = "RoomSoftItem"
        '
        'TileItem1
        '
        Me.TileItem1.Name = "TileItem1"
        Me.TileItem1.Text = "TileItem1"
        '
        'GasItem
        '
        Me.GasItem.Name = "GasItem"
        Me.GasItem.Text = "GasItem"
        '
        'TileItem2
        '
        Me.TileItem2.Name = "TileItem2"
        Me.TileItem2.Text = "TileItem2"
        '
        'TileItem3
        '
        Me.TileItem3.Name = "TileItem3"
        Me.TileItem3.Text = "TileItem3"
        '
        'TileItem17
        '
        Me.TileItem17.Name = "TileItem17"
        Me.TileItem17.Text = "TileItem17"
        '
        'AdminTurnos
        '
        Me.AdminTurnos.Name = "AdminTurnos"
        Me.AdminTurnos.Text = "AdminTurnos"
        '
        'Acciones
        '
        Me.Acciones.Items.Add(Me.TileItem10)
        Me.Acciones.Items.Add(Me.TileItem11)
        Me.Acciones.Items.Add(Me.TileItem12)
        Me.Acciones.Items.Add(Me.TileItem13)
        Me.Acciones.Items.Add(Me.TileItem14)
        Me.Acciones.Items.Add(Me.TileItem15)
        Me.Acciones.Name = "Acciones"
        Me.Acciones.Text = "Acciones"
        '
        'TileItem10
        '
        Me.TileItem10.Name = "TileItem10"
        Me.TileItem10.Text = "TileItem10"
        '
        'TileItem11
        '
        Me.TileItem11.Name = "TileItem11"
        Me.TileItem11.Text = "TileItem11"
        '
        'TileItem12
        '
        Me.TileItem12.Name = "TileItem12"
        Me.TileItem12.Text = "TileItem12"
        '
        'TileItem13
        '
        Me.TileItem13.Name = "TileItem13"
        Me.TileItem13.Text = "TileItem13"
        '
        'TileItem14
        '
        Me.TileItem14.Name = "TileItem14"
        Me.TileItem14.Text = "TileItem14"
        '
        'TileItem15
        '
        Me.TileItem15.Name = "TileItem15"
        Me.TileItem15.Text = "TileItem15"
        '
        'EncargadoGrupos
        '
        Me.EncargadoGrupos.Items.Add(Me.TileItem18)
        Me.EncargadoGrupos.Items.Add(Me.TileItem19)
        Me.EncargadoGrupos.Items.Add(Me.TileItem20)
        Me.EncargadoGrupos.Name = "EncargadoGrupos"
        Me.EncargadoGrupos.Text = "EncargadoGrupos"
        '
        'TileItem18
        '
        Me.TileItem18.Name = "TileItem18"
        Me.TileItem18.Text = "TileItem18"
        '
        'TileItem19
        '
        Me.TileItem19.Name = "TileItem19"
        Me.TileItem19.Text = "TileItem19"
        '
        'TileItem20
        '
        Me.TileItem20.Name = "TileItem20"
        Me.TileItem20.Text = "TileItem20"
        '
        'TileGroup3
        '
        Me.TileGroup3.Items.Add(Me.TileItem21)
        Me.TileGroup3.Items.Add(Me.TileItem4)
        Me.TileGroup3.Items.Add(Me.TileItem5)
        Me.TileGroup3.Items.Add(Me.TileItem6)
        Me.TileGroup3.Items.Add(Me.ActivosFijosBtn)
        Me.TileGroup3.Items.Add(Me.TileItem7)
        Me.TileGroup3.Items.Add(Me.TileItem22)
        Me.TileGroup3.Name = "TileGroup3"
        Me.TileGroup3.Text = "TileGroup3"
        '
        'TileItem21
        '
        Me.TileItem21.Name = "TileItem21"
        Me.TileItem21.Text = "TileItem21"
        '
        'TileItem4
        '
        Me.TileItem4.Name = "TileItem4"
        Me.TileItem4.Text = "TileItem4"
        '
        'TileItem5
        '
        Me.TileItem5.Name = "TileItem5"
        Me.TileItem5.Text = "TileItem5"
        '
        'TileItem6
        '
        Me.TileItem6.Name = "TileItem6"
        Me.TileItem6.Text = "TileItem6"
        '
        'ActivosFijosBtn
        '
        Me.ActivosFijosBtn.Name = "ActivosFijosBtn"
        Me.ActivosFijosBtn.Text = "ActivosFijosBtn"
        '
        'TileItem7
        '
        Me.TileItem7.Name = "TileItem7"
        Me.TileItem7.Text = "TileItem7"
        '
        'TileItem22
        '
        Me.TileItem22.Name = "TileItem22"
        Me.TileItem22.Text = "TileItem22"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.TileControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Name = "PanelControl1"
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Location = New System.Drawing.Point(4, 2)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Text = "CheckEdit1"
        '
        'UsuarioLbl
        '
        Me.UsuarioLbl.Location = New System.Drawing.Point(110, 4)
        Me.UsuarioLbl.Name = "UsuarioLbl"
        Me.UsuarioLbl.Text = "UsuarioLbl"
        '
        'ServerLbl
        '
        Me.ServerLbl.Location = New System.Drawing.Point(4, 22)
        Me.ServerLbl.Name = "ServerLbl"
        Me.ServerLbl.Text = "ServerLbl"
        '
        'VersionLbl
        '
        Me.VersionLbl.Location = New System.Drawing.Point(260, 4)
        Me.VersionLbl.Name = "VersionLbl"
        Me.VersionLbl.Text = "VersionLbl"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(4, 40)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(64, 18)
        Me.SimpleButton1.Text = "SimpleButton1"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(73, 40)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(64, 18)
        Me.SimpleButton2.Text = "SimpleButton2"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(142, 40)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(64, 18)
        Me.SimpleButton3.Text = "SimpleButton3"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Location = New System.Drawing.Point(211, 40)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(64, 18)
        Me.SimpleButton4.Text = "SimpleButton4"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Location = New System.Drawing.Point(280, 40)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(64, 18)
        Me.SimpleButton5.Text = "SimpleButton5"
        '
        'SimpleButton11
        '
        Me.SimpleButton11.Location = New System.Drawing.Point(349, 40)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(64, 18)
        Me.SimpleButton11.Text = "SimpleButton11"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PictureEdit1)
        Me.LayoutControl1.Controls.Add(Me.TextEdit1)
        Me.LayoutControl1.Controls.Add(Me.TextEdit2)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.Root
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Dock = System.Windows.Forms.DockStyle.Top
        '
        'TextEdit1
        '
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Dock = System.Windows.Forms.DockStyle.Top
        '
        'TextEdit2
        '
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Dock = System.Windows.Forms.DockStyle.Top
        '
        'Root
        '
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3})
        Me.Root.Name = "Root"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.PictureEdit1
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.TextEdit1
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.TextEdit2
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.panelContainer1})
        '
        'panelContainer1
        '
        Me.panelContainer1.Controls.Add(Me.DockPanel1)
        Me.panelContainer1.Controls.Add(Me.DockPanel2)
        Me.panelContainer1.Dock = System.Windows.Forms.DockStyle.Left
        Me.panelContainer1.Name = "panelContainer1"
        Me.panelContainer1.Size = New System.Drawing.Size(420, 600)
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1_Container.Controls.Add(Me.GridControl1)
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        '
        'DockPanel2
        '
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.Size = New System.Drawing.Size(420, 160)
        Me.DockPanel2.Text = "DockPanel2"
        Me.DockPanel2_Container.Controls.Add(Me.LayoutControl1)
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarStaticItem1})
        Me.BarManager1.StatusBar = Me.Bar2
        '
        'Bar2
        '
        Me.Bar2.BarName = "Bar2"
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem1)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem2)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem3)
        Me.Bar2.ItemLinks.Add(Me.BarStaticItem1)
        Me.Bar2.Text = "Bar2"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Name = "BarButtonItem1"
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
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "BarStaticItem1"
        Me.BarStaticItem1.Name = "BarStaticItem1"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Manager = Me.BarManager1
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Manager = Me.BarManager1
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Manager = Me.BarManager1
        '
        'barDockControlRight
        '
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Manager = Me.BarManager1
        '
        'CargaDS
        '
        Me.CargaDS.WorkerReportsProgress = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'MainMenuForm
        '
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.CheckEdit1)
        Me.Controls.Add(Me.UsuarioLbl)
        Me.Controls.Add(Me.ServerLbl)
        Me.Controls.Add(Me.VersionLbl)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.SimpleButton5)
        Me.Controls.Add(Me.SimpleButton11)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.panelContainer1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "MainMenuForm"
        Me.Text = "MainMenuForm"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmpresasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataSet1 As ElraDor.DataSet1_Principal
    Friend WithEvents EmpresasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents UsuarioLbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton11 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CargaDS As System.ComponentModel.BackgroundWorker
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TileControl1 As DevExpress.XtraEditors.TileControl
    Friend WithEvents TileGroup1 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents ContabilidadBtn As DevExpress.XtraEditors.TileItem
    Friend WithEvents ComprasBtn As DevExpress.XtraEditors.TileItem
    Friend WithEvents VentasBtn As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem9 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem8 As DevExpress.XtraEditors.TileItem
    Friend WithEvents Acciones As DevExpress.XtraEditors.TileGroup
    Friend WithEvents TileItem10 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem11 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem12 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem13 As DevExpress.XtraEditors.TileItem
    Friend WithEvents ServerLbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TileItem14 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem15 As DevExpress.XtraEditors.TileItem
    Friend WithEvents Timer1 As Timer
    Friend WithEvents DefaultToolTipController1 As DevExpress.Utils.DefaultToolTipController
    Friend WithEvents TileItem16 As DevExpress.XtraEditors.TileItem
    Friend WithEvents RoomSoftItem As DevExpress.XtraEditors.TileItem
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents VersionLbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TileItem1 As DevExpress.XtraEditors.TileItem
    Friend WithEvents GasItem As DevExpress.XtraEditors.TileItem
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TileItem2 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem3 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem17 As DevExpress.XtraEditors.TileItem
    Friend WithEvents AdminTurnos As DevExpress.XtraEditors.TileItem
    Friend WithEvents EncargadoGrupos As DevExpress.XtraEditors.TileGroup
    Friend WithEvents TileGroup3 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents TileItem18 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem19 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem20 As DevExpress.XtraEditors.TileItem
    Friend WithEvents IxvibexSVG32 As DevExpress.Utils.SvgImageCollection
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TileItem21 As DevExpress.XtraEditors.TileItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colLogo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDEmpresa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreEmpresa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRFC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colControladora As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutViewColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TileItem4 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem5 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem6 As DevExpress.XtraEditors.TileItem
    Friend WithEvents ActivosFijosBtn As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem7 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem22 As DevExpress.XtraEditors.TileItem
End Class
End Namespace
