Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PromoGlobalesForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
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
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.Reportes = New ElraDor.Reportes()
        Me.ProductosPromocionesGlobalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colIDPromoGlobal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombrePromo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDesde = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHasta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoPromo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colProgramaCliente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCondicionIDTipoProd = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCondicionTipoMovimiento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCondicionNumSuc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCondicionIDUser = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCondicionIDProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCondicionCantidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCondicionImporteVentaTotal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCondicionContraseña = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colProductoDirecto_Precio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colProductoDirecto_Descuento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCombo1_IDProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCombo1_Cantidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCombo1_Descuento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCombo1_PrecioUnitario = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCombo2_IDProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCombo2_Descuento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCombo2_Cantidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCombo2_PrecioUnitario = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colCondicionNumeroSerie = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRequeridoPrevioIDProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRequeridoPrevioIDTipoProd = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCondicionTipoProdCategoria1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCondicionTipoProdCategoria2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRequeridoPrevioDiaSemana = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colCondicionHora = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.IDPromoGlobalTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NombrePromoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DesdeDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.HastaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForIDPromoGlobal = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNombrePromo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForProductoDirecto_Precio = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForProductoDirecto_Descuento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCondicionNumeroSerie = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForRequeridoPrevioIDProducto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForRequeridoPrevioIDTipoProd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCondicionTipoProdCategoria1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCondicionTipoProdCategoria2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCondicionHora = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForRequeridoPrevioLunes = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForRequeridoPrevioMartes = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForRequeridoPrevioMiercoles = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForRequeridoPrevioJueves = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForRequeridoPrevioViernes = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForRequeridoPrevioSabado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForRequeridoPrevioDomingo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForDesde = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForHasta = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForCondicionIDTipoProd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCondicionTipoMovimiento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCondicionNumSuc = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCondicionIDUser = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCondicionCantidad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCondicionImporteVentaTotal = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCondicionContraseña = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCondicionIDProducto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTipoPromo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.TipoPromoComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CondicionHoraComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ProductosPromocionesGlobalesDetalleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDPromoGlobal_Detalle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDPromoGlobal1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioVenta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.CapturarNetoSwich = New DevExpress.XtraBars.BarToggleSwitchItem()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.colPrecioPublico = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescuento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RequeridoPrevioLunesCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.RequeridoPrevioMartesCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.RequeridoPrevioMiercolesCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.RequeridoPrevioJuevesCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.RequeridoPrevioViernesCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.RequeridoPrevioSabadoCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.RequeridoPrevioDomingoCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.CondicionIDTipoProdButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.CondicionTipoMovimientoButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.CondicionNumSucButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.CondicionIDUserButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.CondicionIDProductoButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.CondicionCantidadButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.CondicionImporteVentaTotalButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.CondicionContraseñaButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.CondicionNumeroSerieButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.RequeridoPrevioIDProductoButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.RequeridoPrevioIDTipoProdButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.CondicionTipoProdCategoria1ButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.CondicionTipoProdCategoria2ButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.ProductoDirecto_PrecioButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.ProductoDirecto_DescuentoButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.ItemForIDGrupo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.Status = New DevExpress.XtraBars.BarStaticItem()
        Me.CondicionLoteTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CondicionFechaCaducidadDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.ConficionFechaCaducidadMenorDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.ItemForCondicionLote = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCondicionFechaCaducidad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForConficionFechaCaducidadMenor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.IDGrupoButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.colCantidadAplicada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidadAutorizada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.SuspendLayout()
        '
        'Reportes
        '
        Me.Reportes.DataSetName = "Reportes"
        Me.Reportes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductosPromocionesGlobalesBindingSource
        '
        Me.ProductosPromocionesGlobalesBindingSource.DataMember = "Productos_PromocionesGlobales"
        Me.ProductosPromocionesGlobalesBindingSource.DataSource = Me.Reportes
        '
        'ProductosPromocionesGlobalesDetalleBindingSource
        '
        Me.ProductosPromocionesGlobalesDetalleBindingSource.DataMember = "Productos_PromocionesGlobales_Detalle"
        Me.ProductosPromocionesGlobalesDetalleBindingSource.DataSource = Me.Reportes
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        '
        'CapturarNetoSwich
        '
        Me.CapturarNetoSwich.Caption = "CapturarNetoSwich"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        '
        'Status
        '
        Me.Status.Caption = "Status"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.CapturarNetoSwich, Me.BarButtonItem4, Me.BarButtonItem5, Me.Status, Me.BarButtonItem6})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox1, Me.RepositoryItemComboBox2, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemTextEdit1})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.Status, Me.BarButtonItem6})
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.AddRange(New System.Windows.Forms.Control() {Me.barDockControlLeft, Me.barDockControlTop, Me.barDockControlBottom, Me.barDockControlRight, Me.StandaloneBarDockControl1})
        Me.BarManager1.Form = Me
        '
        'Bar1
        '
        Me.Bar1.BarName = "Bar1"
        Me.Bar1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.CapturarNetoSwich, Me.BarButtonItem4, Me.BarButtonItem5})
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar1.Text = "Bar1"
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ProductosPromocionesGlobalesBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.ProductosPromocionesGlobalesDetalleBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl2.Name = "GridControl2"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colIDPromoGlobal, Me.colNombrePromo, Me.colDesde, Me.colHasta, Me.colTipoPromo, Me.colProgramaCliente, Me.colCondicionIDTipoProd, Me.colCondicionTipoMovimiento, Me.colCondicionNumSuc, Me.colCondicionIDUser, Me.colCondicionIDProducto, Me.colCondicionCantidad, Me.colCondicionImporteVentaTotal, Me.colCondicionContraseña, Me.colProductoDirecto_Precio, Me.colProductoDirecto_Descuento, Me.colCombo1_IDProducto, Me.colCombo1_Cantidad, Me.colCombo1_Descuento, Me.colCombo1_PrecioUnitario, Me.colCombo2_IDProducto, Me.colCombo2_Descuento, Me.colCombo2_Cantidad, Me.colCombo2_PrecioUnitario, Me.colCondicionNumeroSerie, Me.colRequeridoPrevioIDProducto, Me.colRequeridoPrevioIDTipoProd, Me.colCondicionTipoProdCategoria1, Me.colCondicionTipoProdCategoria2, Me.colRequeridoPrevioDiaSemana, Me.colCondicionHora})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colIDPromoGlobal.FieldName = "IDPromoGlobal"
        Me.colIDPromoGlobal.VisibleIndex = 0
        Me.colNombrePromo.FieldName = "NombrePromo"
        Me.colNombrePromo.VisibleIndex = 1
        Me.colDesde.FieldName = "Desde"
        Me.colDesde.VisibleIndex = 2
        Me.colHasta.FieldName = "Hasta"
        Me.colHasta.VisibleIndex = 3
        Me.colTipoPromo.FieldName = "TipoPromo"
        Me.colTipoPromo.VisibleIndex = 4
        Me.colProgramaCliente.FieldName = "ProgramaCliente"
        Me.colProgramaCliente.VisibleIndex = 5
        Me.colCondicionIDTipoProd.FieldName = "CondicionIDTipoProd"
        Me.colCondicionIDTipoProd.VisibleIndex = 6
        Me.colCondicionTipoMovimiento.FieldName = "CondicionTipoMovimiento"
        Me.colCondicionTipoMovimiento.VisibleIndex = 7
        Me.colCondicionNumSuc.FieldName = "CondicionNumSuc"
        Me.colCondicionNumSuc.VisibleIndex = 8
        Me.colCondicionIDUser.FieldName = "CondicionIDUser"
        Me.colCondicionIDUser.VisibleIndex = 9
        Me.colCondicionIDProducto.FieldName = "CondicionIDProducto"
        Me.colCondicionIDProducto.VisibleIndex = 10
        Me.colCondicionCantidad.FieldName = "CondicionCantidad"
        Me.colCondicionCantidad.VisibleIndex = 11
        Me.colCondicionImporteVentaTotal.FieldName = "CondicionImporteVentaTotal"
        Me.colCondicionImporteVentaTotal.VisibleIndex = 12
        Me.colCondicionContraseña.FieldName = "CondicionContraseña"
        Me.colCondicionContraseña.VisibleIndex = 13
        Me.colProductoDirecto_Precio.FieldName = "ProductoDirecto_Precio"
        Me.colProductoDirecto_Precio.VisibleIndex = 14
        Me.colProductoDirecto_Descuento.FieldName = "ProductoDirecto_Descuento"
        Me.colProductoDirecto_Descuento.VisibleIndex = 15
        Me.colCombo1_IDProducto.FieldName = "Combo1_IDProducto"
        Me.colCombo1_IDProducto.VisibleIndex = 16
        Me.colCombo1_Cantidad.FieldName = "Combo1_Cantidad"
        Me.colCombo1_Cantidad.VisibleIndex = 17
        Me.colCombo1_Descuento.FieldName = "Combo1_Descuento"
        Me.colCombo1_Descuento.VisibleIndex = 18
        Me.colCombo1_PrecioUnitario.FieldName = "Combo1_PrecioUnitario"
        Me.colCombo1_PrecioUnitario.VisibleIndex = 19
        Me.colCombo2_IDProducto.FieldName = "Combo2_IDProducto"
        Me.colCombo2_IDProducto.VisibleIndex = 20
        Me.colCombo2_Descuento.FieldName = "Combo2_Descuento"
        Me.colCombo2_Descuento.VisibleIndex = 21
        Me.colCombo2_Cantidad.FieldName = "Combo2_Cantidad"
        Me.colCombo2_Cantidad.VisibleIndex = 22
        Me.colCombo2_PrecioUnitario.FieldName = "Combo2_PrecioUnitario"
        Me.colCombo2_PrecioUnitario.VisibleIndex = 23
        Me.colCondicionNumeroSerie.FieldName = "CondicionNumeroSerie"
        Me.colCondicionNumeroSerie.VisibleIndex = 24
        Me.colRequeridoPrevioIDProducto.FieldName = "RequeridoPrevioIDProducto"
        Me.colRequeridoPrevioIDProducto.VisibleIndex = 25
        Me.colRequeridoPrevioIDTipoProd.FieldName = "RequeridoPrevioIDTipoProd"
        Me.colRequeridoPrevioIDTipoProd.VisibleIndex = 26
        Me.colCondicionTipoProdCategoria1.FieldName = "CondicionTipoProdCategoria1"
        Me.colCondicionTipoProdCategoria1.VisibleIndex = 27
        Me.colCondicionTipoProdCategoria2.FieldName = "CondicionTipoProdCategoria2"
        Me.colCondicionTipoProdCategoria2.VisibleIndex = 28
        Me.colRequeridoPrevioDiaSemana.FieldName = "RequeridoPrevioDiaSemana"
        Me.colRequeridoPrevioDiaSemana.VisibleIndex = 29
        Me.colCondicionHora.FieldName = "CondicionHora"
        Me.colCondicionHora.VisibleIndex = 30
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDPromoGlobal_Detalle, Me.colIDPromoGlobal1, Me.colIDProducto, Me.colPrecioVenta, Me.GridColumn1, Me.colPrecioPublico, Me.colDescuento, Me.colCantidadAplicada, Me.colCantidadAutorizada})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.colIDPromoGlobal_Detalle.FieldName = "IDPromoGlobal_Detalle"
        Me.colIDPromoGlobal_Detalle.VisibleIndex = 0
        Me.colIDPromoGlobal1.FieldName = "IDPromoGlobal1"
        Me.colIDPromoGlobal1.VisibleIndex = 1
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.VisibleIndex = 2
        Me.colPrecioVenta.FieldName = "PrecioVenta"
        Me.colPrecioVenta.VisibleIndex = 3
        Me.colPrecioPublico.FieldName = "PrecioPublico"
        Me.colPrecioPublico.VisibleIndex = 5
        Me.colDescuento.FieldName = "Descuento"
        Me.colDescuento.VisibleIndex = 6
        Me.colCantidadAplicada.FieldName = "CantidadAplicada"
        Me.colCantidadAplicada.VisibleIndex = 7
        Me.colCantidadAutorizada.FieldName = "CantidadAutorizada"
        Me.colCantidadAutorizada.VisibleIndex = 8
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Controls.Add(Me.IDPromoGlobalTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NombrePromoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.DesdeDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.HastaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TipoPromoComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CondicionHoraComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RequeridoPrevioLunesCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RequeridoPrevioMartesCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RequeridoPrevioMiercolesCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RequeridoPrevioJuevesCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RequeridoPrevioViernesCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RequeridoPrevioSabadoCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RequeridoPrevioDomingoCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CondicionIDTipoProdButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CondicionTipoMovimientoButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CondicionNumSucButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CondicionIDUserButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CondicionIDProductoButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CondicionCantidadButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CondicionImporteVentaTotalButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CondicionContraseñaButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CondicionNumeroSerieButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RequeridoPrevioIDProductoButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RequeridoPrevioIDTipoProdButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CondicionTipoProdCategoria1ButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CondicionTipoProdCategoria2ButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ProductoDirecto_PrecioButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ProductoDirecto_DescuentoButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CondicionLoteTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CondicionFechaCaducidadDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ConficionFechaCaducidadMenorDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDGrupoButtonEdit)
        Me.DataLayoutControl1.Root = Me.Root
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForIDPromoGlobal, Me.ItemForNombrePromo, Me.ItemForDesde, Me.ItemForHasta, Me.ItemForTipoPromo, Me.ItemForCondicionHora, Me.ItemForRequeridoPrevioLunes, Me.ItemForRequeridoPrevioMartes, Me.ItemForRequeridoPrevioMiercoles, Me.ItemForRequeridoPrevioJueves, Me.ItemForRequeridoPrevioViernes, Me.ItemForRequeridoPrevioSabado, Me.ItemForRequeridoPrevioDomingo, Me.ItemForCondicionIDTipoProd, Me.ItemForCondicionTipoMovimiento, Me.ItemForCondicionNumSuc, Me.ItemForCondicionIDUser, Me.ItemForCondicionIDProducto, Me.ItemForCondicionCantidad, Me.ItemForCondicionImporteVentaTotal, Me.ItemForCondicionContraseña, Me.ItemForCondicionNumeroSerie, Me.ItemForRequeridoPrevioIDProducto, Me.ItemForRequeridoPrevioIDTipoProd, Me.ItemForCondicionTipoProdCategoria1, Me.ItemForCondicionTipoProdCategoria2, Me.ItemForProductoDirecto_Precio, Me.ItemForProductoDirecto_Descuento, Me.ItemForCondicionLote, Me.ItemForCondicionFechaCaducidad, Me.ItemForConficionFechaCaducidadMenor, Me.ItemForIDGrupo})
        Me.ItemForIDPromoGlobal.Control = Me.IDPromoGlobalTextEdit
        Me.ItemForIDPromoGlobal.Location = New System.Drawing.Point(0, 0)
        Me.ItemForIDPromoGlobal.Name = "ItemForIDPromoGlobal"
        Me.ItemForIDPromoGlobal.Text = "IDPromoGlobal"
        Me.ItemForNombrePromo.Control = Me.NombrePromoTextEdit
        Me.ItemForNombrePromo.Location = New System.Drawing.Point(0, 24)
        Me.ItemForNombrePromo.Name = "ItemForNombrePromo"
        Me.ItemForNombrePromo.Text = "NombrePromo"
        Me.ItemForDesde.Control = Me.DesdeDateEdit
        Me.ItemForDesde.Location = New System.Drawing.Point(0, 48)
        Me.ItemForDesde.Name = "ItemForDesde"
        Me.ItemForDesde.Text = "Desde"
        Me.ItemForHasta.Control = Me.HastaDateEdit
        Me.ItemForHasta.Location = New System.Drawing.Point(0, 72)
        Me.ItemForHasta.Name = "ItemForHasta"
        Me.ItemForHasta.Text = "Hasta"
        Me.ItemForTipoPromo.Control = Me.TipoPromoComboBoxEdit
        Me.ItemForTipoPromo.Location = New System.Drawing.Point(0, 96)
        Me.ItemForTipoPromo.Name = "ItemForTipoPromo"
        Me.ItemForTipoPromo.Text = "TipoPromo"
        Me.ItemForCondicionHora.Control = Me.CondicionHoraComboBoxEdit
        Me.ItemForCondicionHora.Location = New System.Drawing.Point(0, 120)
        Me.ItemForCondicionHora.Name = "ItemForCondicionHora"
        Me.ItemForCondicionHora.Text = "CondicionHora"
        Me.ItemForRequeridoPrevioLunes.Control = Me.RequeridoPrevioLunesCheckEdit
        Me.ItemForRequeridoPrevioLunes.Location = New System.Drawing.Point(0, 144)
        Me.ItemForRequeridoPrevioLunes.Name = "ItemForRequeridoPrevioLunes"
        Me.ItemForRequeridoPrevioLunes.Text = "RequeridoPrevioLunes"
        Me.ItemForRequeridoPrevioMartes.Control = Me.RequeridoPrevioMartesCheckEdit
        Me.ItemForRequeridoPrevioMartes.Location = New System.Drawing.Point(0, 168)
        Me.ItemForRequeridoPrevioMartes.Name = "ItemForRequeridoPrevioMartes"
        Me.ItemForRequeridoPrevioMartes.Text = "RequeridoPrevioMartes"
        Me.ItemForRequeridoPrevioMiercoles.Control = Me.RequeridoPrevioMiercolesCheckEdit
        Me.ItemForRequeridoPrevioMiercoles.Location = New System.Drawing.Point(0, 192)
        Me.ItemForRequeridoPrevioMiercoles.Name = "ItemForRequeridoPrevioMiercoles"
        Me.ItemForRequeridoPrevioMiercoles.Text = "RequeridoPrevioMiercoles"
        Me.ItemForRequeridoPrevioJueves.Control = Me.RequeridoPrevioJuevesCheckEdit
        Me.ItemForRequeridoPrevioJueves.Location = New System.Drawing.Point(0, 216)
        Me.ItemForRequeridoPrevioJueves.Name = "ItemForRequeridoPrevioJueves"
        Me.ItemForRequeridoPrevioJueves.Text = "RequeridoPrevioJueves"
        Me.ItemForRequeridoPrevioViernes.Control = Me.RequeridoPrevioViernesCheckEdit
        Me.ItemForRequeridoPrevioViernes.Location = New System.Drawing.Point(0, 240)
        Me.ItemForRequeridoPrevioViernes.Name = "ItemForRequeridoPrevioViernes"
        Me.ItemForRequeridoPrevioViernes.Text = "RequeridoPrevioViernes"
        Me.ItemForRequeridoPrevioSabado.Control = Me.RequeridoPrevioSabadoCheckEdit
        Me.ItemForRequeridoPrevioSabado.Location = New System.Drawing.Point(0, 264)
        Me.ItemForRequeridoPrevioSabado.Name = "ItemForRequeridoPrevioSabado"
        Me.ItemForRequeridoPrevioSabado.Text = "RequeridoPrevioSabado"
        Me.ItemForRequeridoPrevioDomingo.Control = Me.RequeridoPrevioDomingoCheckEdit
        Me.ItemForRequeridoPrevioDomingo.Location = New System.Drawing.Point(0, 288)
        Me.ItemForRequeridoPrevioDomingo.Name = "ItemForRequeridoPrevioDomingo"
        Me.ItemForRequeridoPrevioDomingo.Text = "RequeridoPrevioDomingo"
        Me.ItemForCondicionIDTipoProd.Control = Me.CondicionIDTipoProdButtonEdit
        Me.ItemForCondicionIDTipoProd.Location = New System.Drawing.Point(0, 312)
        Me.ItemForCondicionIDTipoProd.Name = "ItemForCondicionIDTipoProd"
        Me.ItemForCondicionIDTipoProd.Text = "CondicionIDTipoProd"
        Me.ItemForCondicionTipoMovimiento.Control = Me.CondicionTipoMovimientoButtonEdit
        Me.ItemForCondicionTipoMovimiento.Location = New System.Drawing.Point(0, 336)
        Me.ItemForCondicionTipoMovimiento.Name = "ItemForCondicionTipoMovimiento"
        Me.ItemForCondicionTipoMovimiento.Text = "CondicionTipoMovimiento"
        Me.ItemForCondicionNumSuc.Control = Me.CondicionNumSucButtonEdit
        Me.ItemForCondicionNumSuc.Location = New System.Drawing.Point(0, 360)
        Me.ItemForCondicionNumSuc.Name = "ItemForCondicionNumSuc"
        Me.ItemForCondicionNumSuc.Text = "CondicionNumSuc"
        Me.ItemForCondicionIDUser.Control = Me.CondicionIDUserButtonEdit
        Me.ItemForCondicionIDUser.Location = New System.Drawing.Point(0, 384)
        Me.ItemForCondicionIDUser.Name = "ItemForCondicionIDUser"
        Me.ItemForCondicionIDUser.Text = "CondicionIDUser"
        Me.ItemForCondicionIDProducto.Control = Me.CondicionIDProductoButtonEdit
        Me.ItemForCondicionIDProducto.Location = New System.Drawing.Point(0, 408)
        Me.ItemForCondicionIDProducto.Name = "ItemForCondicionIDProducto"
        Me.ItemForCondicionIDProducto.Text = "CondicionIDProducto"
        Me.ItemForCondicionCantidad.Control = Me.CondicionCantidadButtonEdit
        Me.ItemForCondicionCantidad.Location = New System.Drawing.Point(0, 432)
        Me.ItemForCondicionCantidad.Name = "ItemForCondicionCantidad"
        Me.ItemForCondicionCantidad.Text = "CondicionCantidad"
        Me.ItemForCondicionImporteVentaTotal.Control = Me.CondicionImporteVentaTotalButtonEdit
        Me.ItemForCondicionImporteVentaTotal.Location = New System.Drawing.Point(0, 456)
        Me.ItemForCondicionImporteVentaTotal.Name = "ItemForCondicionImporteVentaTotal"
        Me.ItemForCondicionImporteVentaTotal.Text = "CondicionImporteVentaTotal"
        Me.ItemForCondicionContraseña.Control = Me.CondicionContraseñaButtonEdit
        Me.ItemForCondicionContraseña.Location = New System.Drawing.Point(0, 480)
        Me.ItemForCondicionContraseña.Name = "ItemForCondicionContraseña"
        Me.ItemForCondicionContraseña.Text = "CondicionContraseña"
        Me.ItemForCondicionNumeroSerie.Control = Me.CondicionNumeroSerieButtonEdit
        Me.ItemForCondicionNumeroSerie.Location = New System.Drawing.Point(0, 504)
        Me.ItemForCondicionNumeroSerie.Name = "ItemForCondicionNumeroSerie"
        Me.ItemForCondicionNumeroSerie.Text = "CondicionNumeroSerie"
        Me.ItemForRequeridoPrevioIDProducto.Control = Me.RequeridoPrevioIDProductoButtonEdit
        Me.ItemForRequeridoPrevioIDProducto.Location = New System.Drawing.Point(0, 528)
        Me.ItemForRequeridoPrevioIDProducto.Name = "ItemForRequeridoPrevioIDProducto"
        Me.ItemForRequeridoPrevioIDProducto.Text = "RequeridoPrevioIDProducto"
        Me.ItemForRequeridoPrevioIDTipoProd.Control = Me.RequeridoPrevioIDTipoProdButtonEdit
        Me.ItemForRequeridoPrevioIDTipoProd.Location = New System.Drawing.Point(0, 552)
        Me.ItemForRequeridoPrevioIDTipoProd.Name = "ItemForRequeridoPrevioIDTipoProd"
        Me.ItemForRequeridoPrevioIDTipoProd.Text = "RequeridoPrevioIDTipoProd"
        Me.ItemForCondicionTipoProdCategoria1.Control = Me.CondicionTipoProdCategoria1ButtonEdit
        Me.ItemForCondicionTipoProdCategoria1.Location = New System.Drawing.Point(0, 576)
        Me.ItemForCondicionTipoProdCategoria1.Name = "ItemForCondicionTipoProdCategoria1"
        Me.ItemForCondicionTipoProdCategoria1.Text = "CondicionTipoProdCategoria1"
        Me.ItemForCondicionTipoProdCategoria2.Control = Me.CondicionTipoProdCategoria2ButtonEdit
        Me.ItemForCondicionTipoProdCategoria2.Location = New System.Drawing.Point(0, 600)
        Me.ItemForCondicionTipoProdCategoria2.Name = "ItemForCondicionTipoProdCategoria2"
        Me.ItemForCondicionTipoProdCategoria2.Text = "CondicionTipoProdCategoria2"
        Me.ItemForProductoDirecto_Precio.Control = Me.ProductoDirecto_PrecioButtonEdit
        Me.ItemForProductoDirecto_Precio.Location = New System.Drawing.Point(0, 624)
        Me.ItemForProductoDirecto_Precio.Name = "ItemForProductoDirecto_Precio"
        Me.ItemForProductoDirecto_Precio.Text = "ProductoDirecto_Precio"
        Me.ItemForProductoDirecto_Descuento.Control = Me.ProductoDirecto_DescuentoButtonEdit
        Me.ItemForProductoDirecto_Descuento.Location = New System.Drawing.Point(0, 648)
        Me.ItemForProductoDirecto_Descuento.Name = "ItemForProductoDirecto_Descuento"
        Me.ItemForProductoDirecto_Descuento.Text = "ProductoDirecto_Descuento"
        Me.ItemForCondicionLote.Control = Me.CondicionLoteTextEdit
        Me.ItemForCondicionLote.Location = New System.Drawing.Point(0, 672)
        Me.ItemForCondicionLote.Name = "ItemForCondicionLote"
        Me.ItemForCondicionLote.Text = "CondicionLote"
        Me.ItemForCondicionFechaCaducidad.Control = Me.CondicionFechaCaducidadDateEdit
        Me.ItemForCondicionFechaCaducidad.Location = New System.Drawing.Point(0, 696)
        Me.ItemForCondicionFechaCaducidad.Name = "ItemForCondicionFechaCaducidad"
        Me.ItemForCondicionFechaCaducidad.Text = "CondicionFechaCaducidad"
        Me.ItemForConficionFechaCaducidadMenor.Control = Me.ConficionFechaCaducidadMenorDateEdit
        Me.ItemForConficionFechaCaducidadMenor.Location = New System.Drawing.Point(0, 720)
        Me.ItemForConficionFechaCaducidadMenor.Name = "ItemForConficionFechaCaducidadMenor"
        Me.ItemForConficionFechaCaducidadMenor.Text = "ConficionFechaCaducidadMenor"
        Me.ItemForIDGrupo.Control = Me.IDGrupoButtonEdit
        Me.ItemForIDGrupo.Location = New System.Drawing.Point(0, 744)
        Me.ItemForIDGrupo.Name = "ItemForIDGrupo"
        Me.ItemForIDGrupo.Text = "IDGrupo"
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataLayoutControl1.Height = 200
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        Me.IDPromoGlobalTextEdit.Name = "IDPromoGlobalTextEdit"
        Me.NombrePromoTextEdit.Name = "NombrePromoTextEdit"
        Me.DesdeDateEdit.Name = "DesdeDateEdit"
        Me.HastaDateEdit.Name = "HastaDateEdit"
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel1.Width = 300
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Text = "DockPanel1"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        '
        'DockPanel2
        '
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel2.Width = 300
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.Text = "DockPanel2"
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.TipoPromoComboBoxEdit.Name = "TipoPromoComboBoxEdit"
        Me.CondicionHoraComboBoxEdit.Name = "CondicionHoraComboBoxEdit"
        '
        'DockPanel3
        '
        Me.DockPanel3.Controls.Add(Me.DockPanel3_Container)
        Me.DockPanel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel3.Width = 300
        Me.DockPanel3.Name = "DockPanel3"
        Me.DockPanel3.Text = "DockPanel3"
        '
        'DockPanel3_Container
        '
        Me.DockPanel3_Container.Controls.Add(Me.GridControl2)
        Me.DockPanel3_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel3_Container.Name = "DockPanel3_Container"
        '
        'panelContainer1
        '
        Me.panelContainer1.Controls.Add(Me.StandaloneBarDockControl1)
        Me.panelContainer1.Dock = System.Windows.Forms.DockStyle.Right
        Me.panelContainer1.Width = 300
        Me.panelContainer1.Name = "panelContainer1"
        Me.panelContainer1.Text = "panelContainer1"
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RequeridoPrevioLunesCheckEdit.Name = "RequeridoPrevioLunesCheckEdit"
        Me.RequeridoPrevioLunesCheckEdit.Text = "RequeridoPrevioLunesCheckEdit"
        Me.RequeridoPrevioMartesCheckEdit.Name = "RequeridoPrevioMartesCheckEdit"
        Me.RequeridoPrevioMartesCheckEdit.Text = "RequeridoPrevioMartesCheckEdit"
        Me.RequeridoPrevioMiercolesCheckEdit.Name = "RequeridoPrevioMiercolesCheckEdit"
        Me.RequeridoPrevioMiercolesCheckEdit.Text = "RequeridoPrevioMiercolesCheckEdit"
        Me.RequeridoPrevioJuevesCheckEdit.Name = "RequeridoPrevioJuevesCheckEdit"
        Me.RequeridoPrevioJuevesCheckEdit.Text = "RequeridoPrevioJuevesCheckEdit"
        Me.RequeridoPrevioViernesCheckEdit.Name = "RequeridoPrevioViernesCheckEdit"
        Me.RequeridoPrevioViernesCheckEdit.Text = "RequeridoPrevioViernesCheckEdit"
        Me.RequeridoPrevioSabadoCheckEdit.Name = "RequeridoPrevioSabadoCheckEdit"
        Me.RequeridoPrevioSabadoCheckEdit.Text = "RequeridoPrevioSabadoCheckEdit"
        Me.RequeridoPrevioDomingoCheckEdit.Name = "RequeridoPrevioDomingoCheckEdit"
        Me.RequeridoPrevioDomingoCheckEdit.Text = "RequeridoPrevioDomingoCheckEdit"
        Me.CondicionIDTipoProdButtonEdit.Name = "CondicionIDTipoProdButtonEdit"
        Me.CondicionTipoMovimientoButtonEdit.Name = "CondicionTipoMovimientoButtonEdit"
        Me.CondicionNumSucButtonEdit.Name = "CondicionNumSucButtonEdit"
        Me.CondicionIDUserButtonEdit.Name = "CondicionIDUserButtonEdit"
        Me.CondicionIDProductoButtonEdit.Name = "CondicionIDProductoButtonEdit"
        Me.CondicionCantidadButtonEdit.Name = "CondicionCantidadButtonEdit"
        Me.CondicionImporteVentaTotalButtonEdit.Name = "CondicionImporteVentaTotalButtonEdit"
        Me.CondicionContraseñaButtonEdit.Name = "CondicionContraseñaButtonEdit"
        Me.CondicionNumeroSerieButtonEdit.Name = "CondicionNumeroSerieButtonEdit"
        Me.RequeridoPrevioIDProductoButtonEdit.Name = "RequeridoPrevioIDProductoButtonEdit"
        Me.RequeridoPrevioIDTipoProdButtonEdit.Name = "RequeridoPrevioIDTipoProdButtonEdit"
        Me.CondicionTipoProdCategoria1ButtonEdit.Name = "CondicionTipoProdCategoria1ButtonEdit"
        Me.CondicionTipoProdCategoria2ButtonEdit.Name = "CondicionTipoProdCategoria2ButtonEdit"
        Me.ProductoDirecto_PrecioButtonEdit.Name = "ProductoDirecto_PrecioButtonEdit"
        Me.ProductoDirecto_DescuentoButtonEdit.Name = "ProductoDirecto_DescuentoButtonEdit"
        Me.CondicionLoteTextEdit.Name = "CondicionLoteTextEdit"
        Me.CondicionFechaCaducidadDateEdit.Name = "CondicionFechaCaducidadDateEdit"
        Me.ConficionFechaCaducidadMenorDateEdit.Name = "ConficionFechaCaducidadMenorDateEdit"
        Me.IDGrupoButtonEdit.Name = "IDGrupoButtonEdit"
        '
        'PromoGlobalesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.DataLayoutControl1)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.DockPanel3)
        Me.Controls.Add(Me.panelContainer1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "PromoGlobalesForm"
        Me.Text = "PromoGlobalesForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents Reportes As ElraDor.Reportes
    Friend WithEvents ProductosPromocionesGlobalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colIDPromoGlobal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombrePromo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDesde As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colHasta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoPromo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colProgramaCliente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCondicionIDTipoProd As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCondicionTipoMovimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCondicionNumSuc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCondicionIDUser As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCondicionIDProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCondicionCantidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCondicionImporteVentaTotal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCondicionContraseña As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colProductoDirecto_Precio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colProductoDirecto_Descuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCombo1_IDProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCombo1_Cantidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCombo1_Descuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCombo1_PrecioUnitario As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCombo2_IDProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCombo2_Descuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCombo2_Cantidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCombo2_PrecioUnitario As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colCondicionNumeroSerie As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRequeridoPrevioIDProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRequeridoPrevioIDTipoProd As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCondicionTipoProdCategoria1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCondicionTipoProdCategoria2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRequeridoPrevioDiaSemana As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colCondicionHora As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents IDPromoGlobalTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NombrePromoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DesdeDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents HastaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDPromoGlobal As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNombrePromo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForProductoDirecto_Precio As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForProductoDirecto_Descuento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCondicionNumeroSerie As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRequeridoPrevioIDProducto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRequeridoPrevioIDTipoProd As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCondicionTipoProdCategoria1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCondicionTipoProdCategoria2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCondicionHora As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRequeridoPrevioLunes As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRequeridoPrevioMartes As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRequeridoPrevioMiercoles As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRequeridoPrevioJueves As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRequeridoPrevioViernes As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRequeridoPrevioSabado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRequeridoPrevioDomingo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForDesde As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForHasta As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForCondicionIDTipoProd As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCondicionTipoMovimiento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCondicionNumSuc As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCondicionIDUser As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCondicionCantidad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCondicionImporteVentaTotal As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCondicionContraseña As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCondicionIDProducto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTipoPromo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents TipoPromoComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CondicionHoraComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ProductosPromocionesGlobalesDetalleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDPromoGlobal_Detalle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDPromoGlobal1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProducto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioVenta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents CapturarNetoSwich As DevExpress.XtraBars.BarToggleSwitchItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colPrecioPublico As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescuento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RequeridoPrevioLunesCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RequeridoPrevioMartesCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RequeridoPrevioMiercolesCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RequeridoPrevioJuevesCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RequeridoPrevioViernesCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RequeridoPrevioSabadoCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RequeridoPrevioDomingoCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents CondicionIDTipoProdButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CondicionTipoMovimientoButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CondicionNumSucButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CondicionIDUserButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CondicionIDProductoButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CondicionCantidadButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CondicionImporteVentaTotalButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CondicionContraseñaButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CondicionNumeroSerieButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents RequeridoPrevioIDProductoButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents RequeridoPrevioIDTipoProdButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CondicionTipoProdCategoria1ButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CondicionTipoProdCategoria2ButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents ProductoDirecto_PrecioButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents ProductoDirecto_DescuentoButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents ItemForIDGrupo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents CondicionLoteTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CondicionFechaCaducidadDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ConficionFechaCaducidadMenorDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ItemForCondicionLote As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCondicionFechaCaducidad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForConficionFechaCaducidadMenor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents IDGrupoButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents colCantidadAplicada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidadAutorizada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
