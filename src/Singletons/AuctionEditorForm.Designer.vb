Imports DevExpress.BonusSkins
Imports DevExpress.Dashboard
Imports DevExpress.XtraBars
Imports DevExpress.XtraDataLayout
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraLayout
Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AuctionEditorForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Me.components IsNot Nothing Then
            Me.components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New Ribbon.RibbonStatusBar()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.DSFarm = New ElraDor.DSFarm()
        Me.FARMProveedoresAsignacionesBindingSource = New System.Windows.Forms.BindingSource()
        Me.colIDAsignacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDGrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioFinal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDias = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FARMSubastasBindingSource = New System.Windows.Forms.BindingSource()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.IDSubastaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaInicioDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.FechaFinDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.IDGrupoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CantidadTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IDClienteTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PrecioPactadoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CaducidadDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.FechaEntregaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.Nuevo_NombreTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Nuevo_PrecioTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PrecioVentaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.EstadoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForIDSubasta = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaInicio = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDGrupo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCantidad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDPresentacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDCliente = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPrecioPactado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCaducidad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForComentario = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaEntrega = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIndicacionAlmacen = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIndicacionesOtras = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNuevo_Nombre = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNuevo_IDPresentacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNuevo_Precio = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPrecioVenta = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEstado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaFin = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ComentarioMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.IndicacionAlmacenMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.IndicacionesOtrasMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Bar4 = New DevExpress.XtraBars.Bar()
        Me.StandaloneBarDockControl4 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New Ribbon.RibbonPageGroup()
        Me.BarButtonItem8 = New BarButtonItem()
        Me.BarButtonItem10 = New BarButtonItem()
        Me.RibbonPage2 = New Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New Ribbon.RibbonPageGroup()
        Me.colGrupoComercial = New GridColumn()
        Me.coDiasEntrega = New GridColumn()
        Me.colSeleccionado = New GridColumn()
        Me.IDDocumentoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForIDDocumento = New LayoutControlItem()
        Me.BarButtonItem13 = New BarButtonItem()
        Me.NumSucLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.ItemForNumSuc = New LayoutControlItem()
        Me.SucursalesBindingSource = New Windows.Forms.BindingSource()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BarButtonItem16 = New BarButtonItem()
        Me.FechaVencimientoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.ItemForFechaVencimiento = New LayoutControlItem()
        Me.IDPresentacionLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.ItemForPresentacion = New LayoutControlItem()
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem5 = New LayoutControlItem()
        Me.BarButtonItem17 = New BarButtonItem()
        Me.RibbonPageGroup5 = New Ribbon.RibbonPageGroup()
        Me.BarButtonItem18 = New BarButtonItem()
        Me.BarButtonItem19 = New BarButtonItem()
        Me.DockPanel4 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel4_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.DockPanel5 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel5_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LoadDataInfoGrupoWorker = New System.ComponentModel.BackgroundWorker()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.panelContainer1 = New Docking.DockPanel()
        Me.BarButtonItem4 = New BarButtonItem()
        Me.RibbonPageGroup6 = New Ribbon.RibbonPageGroup()
        Me.PaquetesRequeridosTxt = New DevExpress.XtraEditors.TextEdit()
        Me.UnidadesPaqueteTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem6 = New LayoutControlItem()
        Me.LayoutControlItem7 = New LayoutControlItem()
        Me.LayoutControlGroup7 = New LayoutControlGroup()
        Me.DockPanel6 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel6_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIDSubasta = New GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.panelContainer2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.TiposPresentacionesBindingSource = New Windows.Forms.BindingSource()
        Me.Nuevo_IDPresentacionComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.PresentacionComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Nuevo_PresentacionComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ItemForNuevo_Presentacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.PromoPaqueteLbl = New SimpleLabelItem()
        Me.GridView2 = New AdvBandedGridView()
        Me.colIDDocumento1 = New BandedGridColumn()
        Me.colID = New BandedGridColumn()
        Me.colIDProducto = New BandedGridColumn()
        Me.colNombreProducto = New BandedGridColumn()
        Me.colNombreCliente1 = New BandedGridColumn()
        Me.colTasaIVA = New BandedGridColumn()
        Me.colTIEPS = New BandedGridColumn()
        Me.colTipoCambio = New BandedGridColumn()
        Me.colConceptoAdic = New BandedGridColumn()
        Me.BandedGridColumn2 = New BandedGridColumn()
        Me.colEstadoOrden1 = New BandedGridColumn()
        Me.colEstatusFactura1 = New BandedGridColumn()
        Me.colEstatusRecepcion1 = New BandedGridColumn()
        Me.BandedGridColumn3 = New BandedGridColumn()
        Me.BandedGridColumn4 = New BandedGridColumn()
        Me.colDiferenciaCantidad = New BandedGridColumn()
        Me.colCantidadRecepcionada = New BandedGridColumn()
        Me.colPrecioCosto = New BandedGridColumn()
        Me.colPrecioFactura = New BandedGridColumn()
        Me.colDiferenciaPrecio = New BandedGridColumn()
        Me.colDescuento = New BandedGridColumn()
        Me.colImporteCostoTotal = New BandedGridColumn()
        Me.colMoneda = New BandedGridColumn()
        Me.colEstadoRecepcion = New BandedGridColumn()
        Me.colPorcFactura1 = New BandedGridColumn()
        Me.colPorcRecepcionado1 = New BandedGridColumn()
        Me.colPorcCumplimiento1 = New BandedGridColumn()
        Me.colEstado1 = New BandedGridColumn()
        Me.TagEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem4 = New LayoutControlItem()
        Me.BarButtonItem6 = New BarButtonItem()
        Me.colFechaDocumento = New BandedGridColumn()
        Me.GridBand5 = New GridBand()
        Me.colProcesoActual = New BandedGridColumn()
        Me.gridBand12 = New GridBand()
        Me.GridBand6 = New GridBand()
        Me.GridBand7 = New GridBand()
        Me.GridBand8 = New GridBand()
        Me.GridBand9 = New GridBand()
        Me.gridBand11 = New GridBand()
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem8 = New LayoutControlItem()
        Me.BarButtonItem7 = New BarButtonItem()
        Me.BarButtonItem20 = New BarButtonItem()
        Me.BarButtonItem21 = New BarButtonItem()
        Me.BarButtonItem22 = New BarButtonItem()
        Me.RibbonPage3 = New Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New Ribbon.RibbonPageGroup()
        Me.BarButtonItem12 = New BarButtonItem()
        Me.colAsignado = New GridColumn()
        Me.ResumenActivosLbl = New BarStaticItem()
        Me.colTotal = New GridColumn()
        Me.BarButtonItem14 = New BarButtonItem()
        Me.SuspendLayout()
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'Status
        '
        Me.Status.Caption = "Status"
        Me.Status.Name = "Status"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem3, Me.Status, Me.BarButtonItem9, Me.BarButtonItem1, Me.BarButtonItem11, Me.BarButtonItem2, Me.BarButtonItem5})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.Pages.Add(Me.RibbonPage2)
        Me.RibbonControl.Pages.Add(Me.RibbonPage3)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup4)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup5)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup6)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup7)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPage2.Text = "RibbonPage2"
        Me.RibbonPage3.Text = "RibbonPage3"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.Status)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem11)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        Me.RibbonPageGroup6.Text = "RibbonPageGroup6"
        Me.RibbonPageGroup7.Text = "RibbonPageGroup7"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.FARMProveedoresAsignacionesBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDAsignacion, Me.colIDGrupo, Me.colIDCliente, Me.colPrecioFinal, Me.colDias, Me.colNombreCliente})
        Me.GridView1.GridControl = Me.GridControl1
        Me.colIDAsignacion.FieldName = "IDAsignacion"
        Me.colIDAsignacion.Name = "colIDAsignacion"
        Me.colIDAsignacion.Visible = True
        Me.colIDAsignacion.VisibleIndex = 0
        Me.colIDGrupo.FieldName = "IDGrupo"
        Me.colIDGrupo.Name = "colIDGrupo"
        Me.colIDGrupo.Visible = True
        Me.colIDGrupo.VisibleIndex = 1
        Me.colIDCliente.FieldName = "IDCliente"
        Me.colIDCliente.Name = "colIDCliente"
        Me.colIDCliente.Visible = True
        Me.colIDCliente.VisibleIndex = 2
        Me.colPrecioFinal.FieldName = "PrecioFinal"
        Me.colPrecioFinal.Name = "colPrecioFinal"
        Me.colPrecioFinal.Visible = True
        Me.colPrecioFinal.VisibleIndex = 3
        Me.colDias.FieldName = "Dias"
        Me.colDias.Name = "colDias"
        Me.colDias.Visible = True
        Me.colDias.VisibleIndex = 4
        Me.colNombreCliente.FieldName = "NombreCliente"
        Me.colNombreCliente.Name = "colNombreCliente"
        Me.colNombreCliente.Visible = True
        Me.colNombreCliente.VisibleIndex = 5
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'GridControl3
        '
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 0
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 1
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 2
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 3
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 4
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 5
        '
        'GridControl4
        '
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18})
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 0
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 1
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 2
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 3
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 4
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 5
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Name = "LayoutControl1"
        '
        'TextEdit3
        '
        Me.TextEdit3.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextEdit3.Name = "TextEdit3"
        '
        'TextEdit2
        '
        Me.TextEdit2.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextEdit2.Name = "TextEdit2"
        '
        'TextEdit1
        '
        Me.TextEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextEdit1.Name = "TextEdit1"
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        '
        'IDSubastaTextEdit
        '
        Me.IDSubastaTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.IDSubastaTextEdit.Name = "IDSubastaTextEdit"
        '
        'FechaInicioDateEdit
        '
        Me.FechaInicioDateEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.FechaInicioDateEdit.Name = "FechaInicioDateEdit"
        '
        'FechaFinDateEdit
        '
        Me.FechaFinDateEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.FechaFinDateEdit.Name = "FechaFinDateEdit"
        '
        'IDGrupoTextEdit
        '
        Me.IDGrupoTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.IDGrupoTextEdit.Name = "IDGrupoTextEdit"
        '
        'CantidadTextEdit
        '
        Me.CantidadTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.CantidadTextEdit.Name = "CantidadTextEdit"
        '
        'IDClienteTextEdit
        '
        Me.IDClienteTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.IDClienteTextEdit.Name = "IDClienteTextEdit"
        '
        'PrecioPactadoTextEdit
        '
        Me.PrecioPactadoTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.PrecioPactadoTextEdit.Name = "PrecioPactadoTextEdit"
        '
        'CaducidadDateEdit
        '
        Me.CaducidadDateEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.CaducidadDateEdit.Name = "CaducidadDateEdit"
        '
        'FechaEntregaDateEdit
        '
        Me.FechaEntregaDateEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.FechaEntregaDateEdit.Name = "FechaEntregaDateEdit"
        '
        'Nuevo_NombreTextEdit
        '
        Me.Nuevo_NombreTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Nuevo_NombreTextEdit.Name = "Nuevo_NombreTextEdit"
        '
        'Nuevo_PrecioTextEdit
        '
        Me.Nuevo_PrecioTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Nuevo_PrecioTextEdit.Name = "Nuevo_PrecioTextEdit"
        '
        'PrecioVentaTextEdit
        '
        Me.PrecioVentaTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.PrecioVentaTextEdit.Name = "PrecioVentaTextEdit"
        '
        'EstadoTextEdit
        '
        Me.EstadoTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.EstadoTextEdit.Name = "EstadoTextEdit"
        '
        'ComentarioMemoEdit
        '
        Me.ComentarioMemoEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.ComentarioMemoEdit.Name = "ComentarioMemoEdit"
        '
        'IndicacionAlmacenMemoEdit
        '
        Me.IndicacionAlmacenMemoEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.IndicacionAlmacenMemoEdit.Name = "IndicacionAlmacenMemoEdit"
        '
        'IndicacionesOtrasMemoEdit
        '
        Me.IndicacionesOtrasMemoEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.IndicacionesOtrasMemoEdit.Name = "IndicacionesOtrasMemoEdit"
        '
        'IDDocumentoTextEdit
        '
        Me.IDDocumentoTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.IDDocumentoTextEdit.Name = "IDDocumentoTextEdit"
        '
        'NumSucLookUpEdit
        '
        Me.NumSucLookUpEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.NumSucLookUpEdit.Name = "NumSucLookUpEdit"
        '
        'FechaVencimientoDateEdit
        '
        Me.FechaVencimientoDateEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.FechaVencimientoDateEdit.Name = "FechaVencimientoDateEdit"
        '
        'IDPresentacionLookUpEdit
        '
        Me.IDPresentacionLookUpEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.IDPresentacionLookUpEdit.Name = "IDPresentacionLookUpEdit"
        '
        'TextEdit4
        '
        Me.TextEdit4.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextEdit4.Name = "TextEdit4"
        '
        'PaquetesRequeridosTxt
        '
        Me.PaquetesRequeridosTxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.PaquetesRequeridosTxt.Name = "PaquetesRequeridosTxt"
        '
        'UnidadesPaqueteTxt
        '
        Me.UnidadesPaqueteTxt.Dock = System.Windows.Forms.DockStyle.Top
        Me.UnidadesPaqueteTxt.Name = "UnidadesPaqueteTxt"
        '
        'Nuevo_IDPresentacionComboBoxEdit
        '
        Me.Nuevo_IDPresentacionComboBoxEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Nuevo_IDPresentacionComboBoxEdit.Name = "Nuevo_IDPresentacionComboBoxEdit"
        '
        'PresentacionComboBoxEdit
        '
        Me.PresentacionComboBoxEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.PresentacionComboBoxEdit.Name = "PresentacionComboBoxEdit"
        '
        'Nuevo_PresentacionComboBoxEdit
        '
        Me.Nuevo_PresentacionComboBoxEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Nuevo_PresentacionComboBoxEdit.Name = "Nuevo_PresentacionComboBoxEdit"
        '
        'TagEdit
        '
        Me.TagEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.TagEdit.Name = "TagEdit"
        '
        'TextEdit5
        '
        Me.TextEdit5.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextEdit5.Name = "TextEdit5"
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl2.Height = 150
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Right
        Me.GridControl3.Width = 300
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl4.Height = 150
        Me.LayoutControl1.Controls.Add(Me.TextEdit3)
        Me.LayoutControl1.Controls.Add(Me.TextEdit2)
        Me.LayoutControl1.Controls.Add(Me.TextEdit1)
        Me.LayoutControl1.Controls.Add(Me.IDSubastaTextEdit)
        Me.LayoutControl1.Controls.Add(Me.FechaInicioDateEdit)
        Me.LayoutControl1.Controls.Add(Me.FechaFinDateEdit)
        Me.LayoutControl1.Controls.Add(Me.IDGrupoTextEdit)
        Me.LayoutControl1.Controls.Add(Me.CantidadTextEdit)
        Me.LayoutControl1.Controls.Add(Me.IDClienteTextEdit)
        Me.LayoutControl1.Controls.Add(Me.PrecioPactadoTextEdit)
        Me.LayoutControl1.Controls.Add(Me.CaducidadDateEdit)
        Me.LayoutControl1.Controls.Add(Me.FechaEntregaDateEdit)
        Me.LayoutControl1.Controls.Add(Me.Nuevo_NombreTextEdit)
        Me.LayoutControl1.Controls.Add(Me.Nuevo_PrecioTextEdit)
        Me.LayoutControl1.Controls.Add(Me.PrecioVentaTextEdit)
        Me.LayoutControl1.Controls.Add(Me.EstadoTextEdit)
        Me.LayoutControl1.Controls.Add(Me.ComentarioMemoEdit)
        Me.LayoutControl1.Controls.Add(Me.IndicacionAlmacenMemoEdit)
        Me.LayoutControl1.Controls.Add(Me.IndicacionesOtrasMemoEdit)
        Me.LayoutControl1.Controls.Add(Me.IDDocumentoTextEdit)
        Me.LayoutControl1.Controls.Add(Me.NumSucLookUpEdit)
        Me.LayoutControl1.Controls.Add(Me.FechaVencimientoDateEdit)
        Me.LayoutControl1.Controls.Add(Me.IDPresentacionLookUpEdit)
        Me.LayoutControl1.Controls.Add(Me.TextEdit4)
        Me.LayoutControl1.Controls.Add(Me.PaquetesRequeridosTxt)
        Me.LayoutControl1.Controls.Add(Me.UnidadesPaqueteTxt)
        Me.LayoutControl1.Controls.Add(Me.Nuevo_IDPresentacionComboBoxEdit)
        Me.LayoutControl1.Controls.Add(Me.PresentacionComboBoxEdit)
        Me.LayoutControl1.Controls.Add(Me.Nuevo_PresentacionComboBoxEdit)
        Me.LayoutControl1.Controls.Add(Me.TagEdit)
        Me.LayoutControl1.Controls.Add(Me.TextEdit5)
        '
        'AuctionEditorForm
        '
        Me.ClientSize = New System.Drawing.Size(1200, 720)
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.DataLayoutControl1.Width = 300
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LayoutControl1.Width = 300
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.DataLayoutControl1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.GridControl3)
        Me.Controls.Add(Me.GridControl4)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "AuctionEditorForm"
        Me.Text = "AuctionEditorForm"
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As Ribbon.RibbonStatusBar
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DSFarm As ElraDor.DSFarm
    Friend WithEvents FARMProveedoresAsignacionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDAsignacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioFinal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDias As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FARMSubastasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents IDSubastaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaInicioDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaFinDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents IDGrupoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CantidadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDClienteTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PrecioPactadoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CaducidadDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaEntregaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Nuevo_NombreTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Nuevo_PrecioTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PrecioVentaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EstadoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDSubasta As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaInicio As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDGrupo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCantidad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDPresentacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDCliente As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPrecioPactado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCaducidad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForComentario As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaEntrega As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIndicacionAlmacen As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIndicacionesOtras As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNuevo_Nombre As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNuevo_IDPresentacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNuevo_Precio As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPrecioVenta As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEstado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaFin As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ComentarioMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents IndicacionAlmacenMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents IndicacionesOtrasMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Bar4 As DevExpress.XtraBars.Bar
    Friend WithEvents StandaloneBarDockControl4 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem8 As BarButtonItem
    Friend WithEvents BarButtonItem10 As BarButtonItem
    Friend WithEvents RibbonPage2 As Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As Ribbon.RibbonPageGroup
    Friend WithEvents colGrupoComercial As GridColumn
    Friend WithEvents coDiasEntrega As GridColumn
    Friend WithEvents colSeleccionado As GridColumn
    Friend WithEvents IDDocumentoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForIDDocumento As LayoutControlItem
    Friend WithEvents BarButtonItem13 As BarButtonItem
    Friend WithEvents NumSucLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ItemForNumSuc As LayoutControlItem
    Friend WithEvents SucursalesBindingSource As Windows.Forms.BindingSource
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarButtonItem16 As BarButtonItem
    Friend WithEvents FechaVencimientoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ItemForFechaVencimiento As LayoutControlItem
    Friend WithEvents IDPresentacionLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ItemForPresentacion As LayoutControlItem
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem5 As LayoutControlItem
    Friend WithEvents BarButtonItem17 As BarButtonItem
    Friend WithEvents RibbonPageGroup5 As Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem18 As BarButtonItem
    Friend WithEvents BarButtonItem19 As BarButtonItem
    Friend WithEvents DockPanel4 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DockPanel5 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel5_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LoadDataInfoGrupoWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents panelContainer1 As Docking.DockPanel
    Friend WithEvents BarButtonItem4 As BarButtonItem
    Friend WithEvents RibbonPageGroup6 As Ribbon.RibbonPageGroup
    Friend WithEvents PaquetesRequeridosTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents UnidadesPaqueteTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem6 As LayoutControlItem
    Friend WithEvents LayoutControlItem7 As LayoutControlItem
    Friend WithEvents LayoutControlGroup7 As LayoutControlGroup
    Friend WithEvents DockPanel6 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel6_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDSubasta As GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents panelContainer2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TiposPresentacionesBindingSource As Windows.Forms.BindingSource
    Friend WithEvents Nuevo_IDPresentacionComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents PresentacionComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Nuevo_PresentacionComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ItemForNuevo_Presentacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PromoPaqueteLbl As SimpleLabelItem
    Friend WithEvents GridView2 As AdvBandedGridView
    Friend WithEvents colIDDocumento1 As BandedGridColumn
    Friend WithEvents colID As BandedGridColumn
    Friend WithEvents colIDProducto As BandedGridColumn
    Friend WithEvents colNombreProducto As BandedGridColumn
    Friend WithEvents colNombreCliente1 As BandedGridColumn
    Friend WithEvents colTasaIVA As BandedGridColumn
    Friend WithEvents colTIEPS As BandedGridColumn
    Friend WithEvents colTipoCambio As BandedGridColumn
    Friend WithEvents colConceptoAdic As BandedGridColumn
    Friend WithEvents BandedGridColumn2 As BandedGridColumn
    Friend WithEvents colEstadoOrden1 As BandedGridColumn
    Friend WithEvents colEstatusFactura1 As BandedGridColumn
    Friend WithEvents colEstatusRecepcion1 As BandedGridColumn
    Friend WithEvents BandedGridColumn3 As BandedGridColumn
    Friend WithEvents BandedGridColumn4 As BandedGridColumn
    Friend WithEvents colDiferenciaCantidad As BandedGridColumn
    Friend WithEvents colCantidadRecepcionada As BandedGridColumn
    Friend WithEvents colPrecioCosto As BandedGridColumn
    Friend WithEvents colPrecioFactura As BandedGridColumn
    Friend WithEvents colDiferenciaPrecio As BandedGridColumn
    Friend WithEvents colDescuento As BandedGridColumn
    Friend WithEvents colImporteCostoTotal As BandedGridColumn
    Friend WithEvents colMoneda As BandedGridColumn
    Friend WithEvents colEstadoRecepcion As BandedGridColumn
    Friend WithEvents colPorcFactura1 As BandedGridColumn
    Friend WithEvents colPorcRecepcionado1 As BandedGridColumn
    Friend WithEvents colPorcCumplimiento1 As BandedGridColumn
    Friend WithEvents colEstado1 As BandedGridColumn
    Friend WithEvents TagEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem4 As LayoutControlItem
    Friend WithEvents BarButtonItem6 As BarButtonItem
    Friend WithEvents colFechaDocumento As BandedGridColumn
    Friend WithEvents GridBand5 As GridBand
    Friend WithEvents colProcesoActual As BandedGridColumn
    Friend WithEvents gridBand12 As GridBand
    Friend WithEvents GridBand6 As GridBand
    Friend WithEvents GridBand7 As GridBand
    Friend WithEvents GridBand8 As GridBand
    Friend WithEvents GridBand9 As GridBand
    Friend WithEvents gridBand11 As GridBand
    Friend WithEvents TextEdit5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem8 As LayoutControlItem
    Friend WithEvents BarButtonItem7 As BarButtonItem
    Friend WithEvents BarButtonItem20 As BarButtonItem
    Friend WithEvents BarButtonItem21 As BarButtonItem
    Friend WithEvents BarButtonItem22 As BarButtonItem
    Friend WithEvents RibbonPage3 As Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup7 As Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem12 As BarButtonItem
    Friend WithEvents colAsignado As GridColumn
    Friend WithEvents ResumenActivosLbl As BarStaticItem
    Friend WithEvents colTotal As GridColumn
    Friend WithEvents BarButtonItem14 As BarButtonItem
End Class
End Namespace
