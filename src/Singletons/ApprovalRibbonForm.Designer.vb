Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class ApprovalRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer


    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.DocumentosBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.IDDocumentoSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.NumSucLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.TipoMovimientoLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.AreaLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.AlmacenLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.ItemForIDCliente = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForIDDocumento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNumSuc = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTipoMovimiento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForArea = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAlmacen = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DetalleComprasBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.InfoAdicionalBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.colIDCampo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor111 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ProveedoresBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.SucursalesBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.TiposMovimientoBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.AreasBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.AlmacenesBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.CamposPersonalizadosBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.FiltroLabel = New DevExpress.XtraBars.BarStaticItem()
        Me.CargaAsync = New System.ComponentModel.BackgroundWorker()
        Me.FechaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.ItemForFecha = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ConceptoMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.ItemForConcepto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ProductosBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.IDClienteLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.ClientesBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.RepositoryItemRadioGroup1 = New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colIDInfo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.EstadoRadioGroup = New DevExpress.XtraEditors.RadioGroup()
        Me.Categoria2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NValor1SpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.NValor2SpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.Fecha1DateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.Fecha2DateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.FechaVencimientoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.NombreProveedorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NombreClienteTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IDObraSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.IDCatalogo1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IDCatalogo2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForCategoria1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCategoria2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNValor1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNValor2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFecha1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFecha2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaVencimiento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNombreProveedor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNombreCliente = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDObra = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDCatalogo1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDCatalogo2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForEstado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SysaVia = New ElraDor.MbDataSet()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ImporteLbl = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem3 = New DevExpress.XtraBars.BarStaticItem()
        Me.IVALbl = New DevExpress.XtraBars.BarStaticItem()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.DescuentoLbl = New DevExpress.XtraBars.BarStaticItem()
        Me.TotalLbl = New DevExpress.XtraBars.BarStaticItem()
        Me.SubTotalLbl = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.InfoLbl = New DevExpress.XtraBars.BarStaticItem()
        Me.CargaAsync2 = New System.ComponentModel.BackgroundWorker()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.Categoria1ComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.IDPersonalizadoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Encadenamiento2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Campo1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Campo2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IDMantenimientoSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.ImporteAdicional1SpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.ImporteAdicional2SpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.FechaAprobado1DateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.FechaAprobado2DateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.NoContabilizadoCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.UserAprobado1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.UserAprobado2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForIDPersonalizado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEncadenamiento2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCampo1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCampo2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDMantenimiento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForImporteAdicional1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForImporteAdicional2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaAprobado1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaAprobado2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNoContabilizado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForUserAprobado1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForUserAprobado2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.CreatedByTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CreatedTimeDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.ItemForCreatedBy = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCreatedTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.RepositoryItemLookUpEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.Catalogos1BindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colIDProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colConceptoAdic3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCantidad4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioCosto2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTasaIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescuento2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteCostoTotal2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstado4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecio2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFactor2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMoneda2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPorcDescuento2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoCambio2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClass13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImpuesto12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImpuesto22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImpuesto32 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLote2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLoteExistencia2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLoteRef2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumeroParte2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumeroSerie2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor114 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor25 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colUId = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoMovimiento3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaCaducidad2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteCosto2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteCostoConDescuento2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteCostoIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioCostoDescuentoSimple2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioCostoIVASimple = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioCostoSimple2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioCostoTotalSimple2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTIEPS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMerma2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClass22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colArea2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAlmacen2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.colRetencionISR = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRetencionIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIEPS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTasaIEPS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.colIDObra = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colIDProductoActivoFijo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ObrasBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.ActivosFijosBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colPromoComision = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPromoDescuento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPromoPrecio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit8 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem27 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem28 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem29 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem30 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem31 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.DataLayoutControl2 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.ImpresionesTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.UIdTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaAprobado3DateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.UserAprobado3TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaAprobadoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.UserAprobadoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.DateEdit3 = New DevExpress.XtraEditors.DateEdit()
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup8 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForImpresiones = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForUId = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TabbedControlGroup1 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.LayoutControlGroup9 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup11 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup10 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForFechaAprobado3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForUserAprobado3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaAprobado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForUserAprobado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem32 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem33 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me._components)
        Me.HerramientasBar = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem34 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom7 = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight4 = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem35 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem36 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem37 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem38 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem39 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup16 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.colNombreTipoProd3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem41 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem42 = New DevExpress.XtraBars.BarButtonItem()
        Me.colIDRef = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem40 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem45 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup17 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem46 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem47 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemLookUpEdit9 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BarButtonItem48 = New DevExpress.XtraBars.BarButtonItem()
        Me.colConfirmadoPor3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.PaquetesBand = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colPaqPaquetes = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPaqUnidadesPack3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPaqCostoPack3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand64 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand74 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand44 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand55 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand93 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.NoDeducibleColumn = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ActionButton49 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup18 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ActionButton50 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup19 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ActionButton51 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup20 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem52 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem53 = New DevExpress.XtraBars.BarButtonItem()
        Me.ActionButton54 = New DevExpress.XtraBars.BarButtonItem()
        Me.ActionButton55 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem56 = New DevExpress.XtraBars.BarButtonItem()
        Me.ActionButton57 = New DevExpress.XtraBars.BarButtonItem()
        Me.ToolPage7 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup21 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.colPaqDescuentoPack = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ActionButton58 = New DevExpress.XtraBars.BarButtonItem()
        Me.ActionButton59 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem60 = New DevExpress.XtraBars.BarButtonItem()
        Me.ActionButton61 = New DevExpress.XtraBars.BarButtonItem()
        Me.ActionButton62 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem63 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem64 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemLookUpEdit10 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ActionButton65 = New DevExpress.XtraBars.BarButtonItem()
        Me.DockingManager = New DevExpress.XtraBars.Docking.DockManager(Me._components)
        Me.ProductosPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanelThreeContainer = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.PanelContainer2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.InformacionDocumentoPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanelOneContainer = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanelFour = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel4_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.InfoAdicionalPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanelTwoContainer = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanelFive = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel5_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.BarcodeReaderTxt = New DevExpress.XtraEditors.ButtonEdit()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.StandaloneBarDockControl3 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.ActionBar = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem66 = New DevExpress.XtraBars.BarButtonItem()
        Me.ActionButton67 = New DevExpress.XtraBars.BarButtonItem()
        Me.ActionButton68 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridViewSeleccion = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand10 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.ActionButton69 = New DevExpress.XtraBars.BarButtonItem()
        Me.ActionButton70 = New DevExpress.XtraBars.BarButtonItem()
        Me.ActionButton71 = New DevExpress.XtraBars.BarButtonItem()
        Me.ActionButton72 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem73 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem74 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem75 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup22 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.colValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNoDeducible = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem49 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem50 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem51 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem54 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem55 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem57 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage7 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.BarButtonItem58 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem59 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem61 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem62 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem65 = New DevExpress.XtraBars.BarButtonItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me._components)
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel4 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel5 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem67 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem68 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem69 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem70 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem71 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem72 = New DevExpress.XtraBars.BarButtonItem()
        Me.colConceptoAdic = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioCosto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescuento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteCostoTotal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFactor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMoneda = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPorcDescuento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoCambio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClass1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImpuesto1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImpuesto2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImpuesto3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLote = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLoteExistencia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLoteRef = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumeroParte = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumeroSerie = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colU_ID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoMovimiento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaCaducidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteCosto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteCostoConDescuento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioCostoDescuentoSimple = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioCostoSimple = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioCostoTotalSimple = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMerma = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClass2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colArea = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAlmacen = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ObrasBindigSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.colPromo_Comision = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPromo_Descuento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPromo_Precio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.U_IDTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForU_ID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.colNombreTipoProd = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colConfirmadoPor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPaqUnidadesPack = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPaqCostoPack = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand9 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarSubItem1, Me.BarButtonItem1, Me.BarButtonItem2, Me.Status, Me.FiltroLabel, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarSubItem2, Me.BarButtonItem7, Me.BarSubItem3, Me.BarButtonItem8, Me.BarStaticItem1, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem3, Me.ImporteLbl, Me.BarStaticItem3, Me.IVALbl, Me.DescuentoLbl, Me.TotalLbl, Me.SubTotalLbl, Me.BarButtonItem11, Me.InfoLbl, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem23, Me.BarButtonItem25, Me.BarButtonItem24, Me.BarButtonItem26, Me.BarButtonItem27, Me.BarButtonItem28, Me.BarButtonItem29, Me.BarButtonItem30, Me.BarButtonItem31, Me.BarButtonItem32, Me.BarButtonItem33, Me.BarButtonItem34, Me.BarButtonItem35, Me.BarButtonItem36, Me.BarButtonItem37, Me.BarButtonItem38, Me.BarButtonItem39, Me.BarButtonItem41, Me.BarButtonItem42, Me.BarButtonItem40, Me.BarButtonItem45, Me.BarButtonItem46, Me.BarButtonItem47, Me.BarButtonItem48, Me.ActionButton49, Me.ActionButton50, Me.ActionButton51, Me.BarButtonItem52, Me.BarButtonItem53, Me.ActionButton54, Me.ActionButton55, Me.BarButtonItem56, Me.ActionButton57, Me.ActionButton58, Me.ActionButton59, Me.BarButtonItem60, Me.ActionButton61, Me.ActionButton62, Me.BarButtonItem63, Me.BarButtonItem64, Me.ActionButton65, Me.BarButtonItem66, Me.ActionButton67, Me.ActionButton68, Me.ActionButton69, Me.ActionButton70, Me.ActionButton71, Me.ActionButton72, Me.BarButtonItem73, Me.BarButtonItem74, Me.BarButtonItem75, Me.BarButtonItem49, Me.BarButtonItem50, Me.BarButtonItem51, Me.BarButtonItem54, Me.BarButtonItem55, Me.BarButtonItem57, Me.BarButtonItem58, Me.BarButtonItem59, Me.BarButtonItem61, Me.BarButtonItem62, Me.BarButtonItem65, Me.BarButtonItem67, Me.BarButtonItem68, Me.BarButtonItem69, Me.BarButtonItem70, Me.BarButtonItem71, Me.BarButtonItem72})
        Me.RibbonControl1.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl1.Pages.Add(Me.RibbonPage2)
        Me.RibbonControl1.Pages.Add(Me.RibbonPage3)
        Me.RibbonControl1.Pages.Add(Me.RibbonPage4)
        Me.RibbonControl1.Pages.Add(Me.RibbonPage5)
        Me.RibbonControl1.Pages.Add(Me.RibbonPage6)
        Me.RibbonControl1.Pages.Add(Me.ToolPage7)
        Me.RibbonControl1.Pages.Add(Me.RibbonPage7)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage2.Groups.Add(Me.RibbonPageGroup4)
        Me.RibbonPage3.Groups.Add(Me.RibbonPageGroup5)
        Me.RibbonPage3.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage3.Groups.Add(Me.RibbonPageGroup6)
        Me.RibbonPage4.Groups.Add(Me.RibbonPageGroup7)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup8)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup9)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup10)
        Me.RibbonPage6.Groups.Add(Me.RibbonPageGroup11)
        Me.RibbonPage6.Groups.Add(Me.RibbonPageGroup12)
        Me.RibbonPage6.Groups.Add(Me.RibbonPageGroup13)
        Me.RibbonPage6.Groups.Add(Me.RibbonPageGroup14)
        Me.RibbonPage6.Groups.Add(Me.RibbonPageGroup15)
        Me.RibbonPage6.Groups.Add(Me.RibbonPageGroup16)
        Me.RibbonPage6.Groups.Add(Me.RibbonPageGroup17)
        Me.RibbonPage6.Groups.Add(Me.RibbonPageGroup18)
        Me.RibbonPage6.Groups.Add(Me.RibbonPageGroup19)
        Me.RibbonPage6.Groups.Add(Me.RibbonPageGroup20)
        Me.ToolPage7.Groups.Add(Me.RibbonPageGroup21)
        Me.ToolPage7.Groups.Add(Me.RibbonPageGroup22)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPage2.Text = "RibbonPage2"
        Me.RibbonPage3.Text = "RibbonPage3"
        Me.RibbonPage4.Text = "RibbonPage4"
        Me.RibbonPage5.Text = "RibbonPage5"
        Me.RibbonPage6.Text = "RibbonPage6"
        Me.ToolPage7.Text = "ToolPage7"
        Me.RibbonPage7.Text = "RibbonPage7"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarSubItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarSubItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarSubItem3)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem11)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem12)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem13)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem14)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem15)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem16)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem17)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem18)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem19)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem20)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem21)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem22)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem23)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem25)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem24)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem26)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem27)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem28)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem29)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem30)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem31)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem32)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem33)
        Me.HerramientasBar.ItemLinks.Add(Me.BarButtonItem34)
        Me.HerramientasBar.ItemLinks.Add(Me.BarButtonItem35)
        Me.HerramientasBar.ItemLinks.Add(Me.BarButtonItem36)
        Me.HerramientasBar.ItemLinks.Add(Me.BarButtonItem37)
        Me.HerramientasBar.ItemLinks.Add(Me.BarButtonItem38)
        Me.HerramientasBar.ItemLinks.Add(Me.BarButtonItem39)
        Me.HerramientasBar.ItemLinks.Add(Me.BarButtonItem41)
        Me.HerramientasBar.ItemLinks.Add(Me.BarButtonItem42)
        Me.HerramientasBar.ItemLinks.Add(Me.BarButtonItem40)
        Me.HerramientasBar.ItemLinks.Add(Me.BarButtonItem45)
        Me.HerramientasBar.ItemLinks.Add(Me.BarButtonItem46)
        Me.HerramientasBar.ItemLinks.Add(Me.BarButtonItem47)
        Me.HerramientasBar.ItemLinks.Add(Me.BarButtonItem48)
        Me.HerramientasBar.ItemLinks.Add(Me.ActionButton49)
        Me.HerramientasBar.ItemLinks.Add(Me.ActionButton50)
        Me.HerramientasBar.ItemLinks.Add(Me.ActionButton51)
        Me.HerramientasBar.ItemLinks.Add(Me.BarButtonItem52)
        Me.HerramientasBar.ItemLinks.Add(Me.BarButtonItem53)
        Me.HerramientasBar.ItemLinks.Add(Me.ActionButton54)
        Me.HerramientasBar.ItemLinks.Add(Me.ActionButton55)
        Me.HerramientasBar.ItemLinks.Add(Me.BarButtonItem56)
        Me.HerramientasBar.ItemLinks.Add(Me.ActionButton57)
        Me.HerramientasBar.ItemLinks.Add(Me.ActionButton58)
        Me.HerramientasBar.ItemLinks.Add(Me.ActionButton59)
        Me.HerramientasBar.ItemLinks.Add(Me.BarButtonItem60)
        Me.HerramientasBar.ItemLinks.Add(Me.ActionButton61)
        Me.HerramientasBar.ItemLinks.Add(Me.ActionButton62)
        Me.HerramientasBar.ItemLinks.Add(Me.BarButtonItem63)
        Me.HerramientasBar.ItemLinks.Add(Me.BarButtonItem64)
        Me.HerramientasBar.ItemLinks.Add(Me.ActionButton65)
        Me.ActionBar.ItemLinks.Add(Me.BarButtonItem66)
        Me.ActionBar.ItemLinks.Add(Me.ActionButton67)
        Me.ActionBar.ItemLinks.Add(Me.ActionButton68)
        Me.ActionBar.ItemLinks.Add(Me.ActionButton69)
        Me.ActionBar.ItemLinks.Add(Me.ActionButton70)
        Me.ActionBar.ItemLinks.Add(Me.ActionButton71)
        Me.ActionBar.ItemLinks.Add(Me.ActionButton72)
        Me.ActionBar.ItemLinks.Add(Me.BarButtonItem73)
        Me.ActionBar.ItemLinks.Add(Me.BarButtonItem74)
        Me.ActionBar.ItemLinks.Add(Me.BarButtonItem75)
        Me.ActionBar.ItemLinks.Add(Me.BarButtonItem49)
        Me.ActionBar.ItemLinks.Add(Me.BarButtonItem50)
        Me.ActionBar.ItemLinks.Add(Me.BarButtonItem51)
        Me.ActionBar.ItemLinks.Add(Me.BarButtonItem54)
        Me.ActionBar.ItemLinks.Add(Me.BarButtonItem55)
        Me.ActionBar.ItemLinks.Add(Me.BarButtonItem57)
        Me.ActionBar.ItemLinks.Add(Me.BarButtonItem58)
        Me.ActionBar.ItemLinks.Add(Me.BarButtonItem59)
        Me.ActionBar.ItemLinks.Add(Me.BarButtonItem61)
        Me.ActionBar.ItemLinks.Add(Me.BarButtonItem62)
        Me.ActionBar.ItemLinks.Add(Me.BarButtonItem65)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem67)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem68)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem69)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem70)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem71)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem72)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.RibbonPageGroup6.Text = "RibbonPageGroup6"
        Me.RibbonPageGroup7.Text = "RibbonPageGroup7"
        Me.RibbonPageGroup8.Text = "RibbonPageGroup8"
        Me.RibbonPageGroup9.Text = "RibbonPageGroup9"
        Me.RibbonPageGroup10.Text = "RibbonPageGroup10"
        Me.RibbonPageGroup11.Text = "RibbonPageGroup11"
        Me.RibbonPageGroup12.Text = "RibbonPageGroup12"
        Me.RibbonPageGroup13.Text = "RibbonPageGroup13"
        Me.RibbonPageGroup14.Text = "RibbonPageGroup14"
        Me.RibbonPageGroup15.Text = "RibbonPageGroup15"
        Me.RibbonPageGroup16.Text = "RibbonPageGroup16"
        Me.RibbonPageGroup17.Text = "RibbonPageGroup17"
        Me.RibbonPageGroup18.Text = "RibbonPageGroup18"
        Me.RibbonPageGroup19.Text = "RibbonPageGroup19"
        Me.RibbonPageGroup20.Text = "RibbonPageGroup20"
        Me.RibbonPageGroup21.Text = "RibbonPageGroup21"
        Me.RibbonPageGroup22.Text = "RibbonPageGroup22"
        Me.BarSubItem1.Caption = "BarSubItem1"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.Status.Caption = "Status"
        Me.Status.Edit = Me.RepositoryItemLookUpEdit1
        Me.FiltroLabel.Caption = "FiltroLabel"
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarSubItem2.Caption = "BarSubItem2"
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarSubItem3.Caption = "BarSubItem3"
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.BarStaticItem1.Caption = "BarStaticItem1"
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.ImporteLbl.Caption = "ImporteLbl"
        Me.BarStaticItem3.Caption = "BarStaticItem3"
        Me.IVALbl.Caption = "IVALbl"
        Me.DescuentoLbl.Caption = "DescuentoLbl"
        Me.TotalLbl.Caption = "TotalLbl"
        Me.SubTotalLbl.Caption = "SubTotalLbl"
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        Me.InfoLbl.Caption = "InfoLbl"
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        Me.BarButtonItem14.Caption = "BarButtonItem14"
        Me.BarButtonItem15.Caption = "BarButtonItem15"
        Me.BarButtonItem16.Caption = "BarButtonItem16"
        Me.BarButtonItem17.Caption = "BarButtonItem17"
        Me.BarButtonItem18.Caption = "BarButtonItem18"
        Me.BarButtonItem19.Caption = "BarButtonItem19"
        Me.BarButtonItem20.Caption = "BarButtonItem20"
        Me.BarButtonItem21.Caption = "BarButtonItem21"
        Me.BarButtonItem22.Caption = "BarButtonItem22"
        Me.BarButtonItem23.Caption = "BarButtonItem23"
        Me.BarButtonItem25.Caption = "BarButtonItem25"
        Me.BarButtonItem24.Caption = "BarButtonItem24"
        Me.BarButtonItem26.Caption = "BarButtonItem26"
        Me.BarButtonItem27.Caption = "BarButtonItem27"
        Me.BarButtonItem28.Caption = "BarButtonItem28"
        Me.BarButtonItem29.Caption = "BarButtonItem29"
        Me.BarButtonItem30.Caption = "BarButtonItem30"
        Me.BarButtonItem31.Caption = "BarButtonItem31"
        Me.BarButtonItem32.Caption = "BarButtonItem32"
        Me.BarButtonItem33.Caption = "BarButtonItem33"
        Me.BarButtonItem34.Caption = "BarButtonItem34"
        Me.BarButtonItem35.Caption = "BarButtonItem35"
        Me.BarButtonItem36.Caption = "BarButtonItem36"
        Me.BarButtonItem37.Caption = "BarButtonItem37"
        Me.BarButtonItem38.Caption = "BarButtonItem38"
        Me.BarButtonItem39.Caption = "BarButtonItem39"
        Me.BarButtonItem41.Caption = "BarButtonItem41"
        Me.BarButtonItem42.Caption = "BarButtonItem42"
        Me.BarButtonItem40.Caption = "BarButtonItem40"
        Me.BarButtonItem45.Caption = "BarButtonItem45"
        Me.BarButtonItem46.Caption = "BarButtonItem46"
        Me.BarButtonItem47.Caption = "BarButtonItem47"
        Me.BarButtonItem48.Caption = "BarButtonItem48"
        Me.ActionButton49.Caption = "ActionButton49"
        Me.ActionButton50.Caption = "ActionButton50"
        Me.ActionButton51.Caption = "ActionButton51"
        Me.BarButtonItem52.Caption = "BarButtonItem52"
        Me.BarButtonItem53.Caption = "BarButtonItem53"
        Me.ActionButton54.Caption = "ActionButton54"
        Me.ActionButton55.Caption = "ActionButton55"
        Me.BarButtonItem56.Caption = "BarButtonItem56"
        Me.ActionButton57.Caption = "ActionButton57"
        Me.ActionButton58.Caption = "ActionButton58"
        Me.ActionButton59.Caption = "ActionButton59"
        Me.BarButtonItem60.Caption = "BarButtonItem60"
        Me.ActionButton61.Caption = "ActionButton61"
        Me.ActionButton62.Caption = "ActionButton62"
        Me.BarButtonItem63.Caption = "BarButtonItem63"
        Me.BarButtonItem64.Caption = "BarButtonItem64"
        Me.ActionButton65.Caption = "ActionButton65"
        Me.BarButtonItem66.Caption = "BarButtonItem66"
        Me.ActionButton67.Caption = "ActionButton67"
        Me.ActionButton68.Caption = "ActionButton68"
        Me.ActionButton69.Caption = "ActionButton69"
        Me.ActionButton70.Caption = "ActionButton70"
        Me.ActionButton71.Caption = "ActionButton71"
        Me.ActionButton72.Caption = "ActionButton72"
        Me.BarButtonItem73.Caption = "BarButtonItem73"
        Me.BarButtonItem74.Caption = "BarButtonItem74"
        Me.BarButtonItem75.Caption = "BarButtonItem75"
        Me.BarButtonItem49.Caption = "BarButtonItem49"
        Me.BarButtonItem50.Caption = "BarButtonItem50"
        Me.BarButtonItem51.Caption = "BarButtonItem51"
        Me.BarButtonItem54.Caption = "BarButtonItem54"
        Me.BarButtonItem55.Caption = "BarButtonItem55"
        Me.BarButtonItem57.Caption = "BarButtonItem57"
        Me.BarButtonItem58.Caption = "BarButtonItem58"
        Me.BarButtonItem59.Caption = "BarButtonItem59"
        Me.BarButtonItem61.Caption = "BarButtonItem61"
        Me.BarButtonItem62.Caption = "BarButtonItem62"
        Me.BarButtonItem65.Caption = "BarButtonItem65"
        Me.BarButtonItem67.Caption = "BarButtonItem67"
        Me.BarButtonItem68.Caption = "BarButtonItem68"
        Me.BarButtonItem69.Caption = "BarButtonItem69"
        Me.BarButtonItem70.Caption = "BarButtonItem70"
        Me.BarButtonItem71.Caption = "BarButtonItem71"
        Me.BarButtonItem72.Caption = "BarButtonItem72"
        Me.RibbonStatusBar1.ItemLinks.Add(Me.Status)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.FiltroLabel)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarStaticItem1)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.ImporteLbl)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarStaticItem3)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.IVALbl)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.DescuentoLbl)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.TotalLbl)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.SubTotalLbl)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.InfoLbl)
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.Add(Me.HerramientasBar)
        Me.BarManager1.Bars.Add(Me.ActionBar)
        Me.BarManager1.Bars.Add(Me.Bar1)
        Me.DockingManager.Form = Me
        Me.DockManager1.Form = Me
        Me.HerramientasBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.HerramientasBar.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlBottom7.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom7)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlRight4.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlRight4)
        Me.StandaloneBarDockControl2.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl2)
        Me.StandaloneBarDockControl3.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl3)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.DocumentosBindingSource.DataMember = "Documentos"
        Me.DocumentosBindingSource.DataSource = Me.SysaVia
        Me.DetalleComprasBindingSource.DataMember = "DetalleCompras"
        Me.DetalleComprasBindingSource.DataSource = Me.SysaVia
        Me.InfoAdicionalBindingSource.DataMember = "InfoAdicional"
        Me.InfoAdicionalBindingSource.DataSource = Me.SysaVia
        Me.ProveedoresBindingSource.DataMember = "Proveedores"
        Me.ProveedoresBindingSource.DataSource = Me.SysaVia
        Me.SucursalesBindingSource.DataMember = "Sucursales"
        Me.SucursalesBindingSource.DataSource = Me.SysaVia
        Me.TiposMovimientoBindingSource.DataMember = "TiposMovimiento"
        Me.TiposMovimientoBindingSource.DataSource = Me.SysaVia
        Me.AreasBindingSource.DataMember = "Areas"
        Me.AreasBindingSource.DataSource = Me.SysaVia
        Me.AlmacenesBindingSource.DataMember = "Almacenes"
        Me.AlmacenesBindingSource.DataSource = Me.SysaVia
        Me.CamposPersonalizadosBindingSource.DataMember = "CamposPersonalizados"
        Me.CamposPersonalizadosBindingSource.DataSource = Me.SysaVia
        Me.ProductosBindingSource.DataMember = "Productos"
        Me.ProductosBindingSource.DataSource = Me.SysaVia
        Me.ClientesBindingSource.DataMember = "Clientes"
        Me.ClientesBindingSource.DataSource = Me.SysaVia
        Me.Catalogos1BindingSource.DataMember = "Catalogos1"
        Me.Catalogos1BindingSource.DataSource = Me.SysaVia
        Me.ObrasBindingSource.DataMember = "Obras"
        Me.ObrasBindingSource.DataSource = Me.SysaVia
        Me.ActivosFijosBindingSource.DataSource = Me.SysaVia
        Me.ObrasBindigSource.DataSource = Me.SysaVia
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.DetalleComprasBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.SucursalesBindingSource
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.Add(Me.GridView2)
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemLookUpEdit1)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemLookUpEdit2)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemComboBox1)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemDateEdit1)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemRadioGroup1)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemTextEdit1)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemTextEdit2)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemLookUpEdit3)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemComboBox2)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemLookUpEdit4)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemCalcEdit1)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemLookUpEdit5)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemMemoExEdit1)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemLookUpEdit7)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemLookUpEdit6)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemButtonEdit1)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemLookUpEdit8)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemLookUpEdit9)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemLookUpEdit10)
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.ProductosBindingSource
        Me.GridControl3.MainView = Me.GridViewSeleccion
        Me.GridControl3.ViewCollection.Add(Me.GridViewSeleccion)
        Me.GridViewSeleccion.GridControl = Me.GridControl3
        Me.RibbonControl1.RepositoryItems.Add(Me.RepositoryItemProgressBar1)
        Me.IDDocumentoSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "IDDocumento", True))
        Me.NumSucLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "NumSuc", True))
        Me.TipoMovimientoLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "TipoMovimiento", True))
        Me.AreaLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "Area", True))
        Me.AlmacenLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "Almacen", True))
        Me.FechaDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DetalleComprasBindingSource, "Fecha", True))
        Me.IDClienteLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "IDCliente", True))
        Me.EstadoRadioGroup.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DetalleComprasBindingSource, "Estado", True))
        Me.NValor1SpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DetalleComprasBindingSource, "NValor1", True))
        Me.NValor2SpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DetalleComprasBindingSource, "NValor2", True))
        Me.Fecha1DateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DetalleComprasBindingSource, "Fecha1", True))
        Me.Fecha2DateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DetalleComprasBindingSource, "Fecha2", True))
        Me.NombreProveedorTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.Catalogos1BindingSource, "NombreProveedor", True))
        Me.IDObraSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "IDObra", True))
        Me.IDCatalogo1TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "IDCatalogo1", True))
        Me.IDCatalogo2TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "IDCatalogo2", True))
        Me.Categoria1ComboBoxEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Categoria1", True))
        Me.IDPersonalizadoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "IDPersonalizado", True))
        Me.Encadenamiento2TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "Encadenamiento2", True))
        Me.Campo1TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "Campo1", True))
        Me.Campo2TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "Campo2", True))
        Me.IDMantenimientoSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "IDMantenimiento", True))
        Me.ImporteAdicional1SpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "ImporteAdicional1", True))
        Me.ImporteAdicional2SpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "ImporteAdicional2", True))
        Me.FechaAprobado1DateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "FechaAprobado1", True))
        Me.FechaAprobado2DateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "FechaAprobado2", True))
        Me.NoContabilizadoCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "NoContabilizado", True))
        Me.UserAprobado1TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "UserAprobado1", True))
        Me.UserAprobado2TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "UserAprobado2", True))
        Me.CreatedByTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "CreatedBy", True))
        Me.CreatedTimeDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "CreatedTime", True))
        Me.ImpresionesTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "Impresiones", True))
        Me.FechaAprobado3DateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "FechaAprobado3", True))
        Me.UserAprobado3TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "UserAprobado3", True))
        Me.FechaAprobadoDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "FechaAprobado", True))
        Me.UserAprobadoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "UserAprobado", True))
        Me.U_IDTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "U_ID", True))
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDCampo, Me.colValor111, Me.colIDInfo, Me.colValor1})
        Me.colIDCampo.FieldName = "IDCampo"
        Me.colIDCampo.Visible = True
        Me.colValor111.FieldName = "Valor111"
        Me.colValor111.Visible = True
        Me.colIDInfo.FieldName = "IDInfo"
        Me.colIDInfo.Visible = True
        Me.colValor1.FieldName = "Valor1"
        Me.colValor1.Visible = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDProducto, Me.colConceptoAdic3, Me.colCantidad4, Me.colPrecioCosto2, Me.colTasaIVA, Me.colDescuento2, Me.colImporteCostoTotal2, Me.colEstado4, Me.colPrecio2, Me.colFactor2, Me.colMoneda2, Me.GridColumn1, Me.colPorcDescuento2, Me.colTipoCambio2, Me.colClass13, Me.colIVA, Me.colImpuesto12, Me.colImpuesto22, Me.colImpuesto32, Me.colLote2, Me.colLoteExistencia2, Me.colLoteRef2, Me.colNumeroParte2, Me.colNumeroSerie2, Me.colNValor114, Me.colNValor25, Me.colUId, Me.colTipoMovimiento3, Me.colID, Me.colFecha6, Me.colFechaCaducidad2, Me.colImporteCosto2, Me.colImporteCostoConDescuento2, Me.colImporteCostoIVA, Me.colPrecioCostoDescuentoSimple2, Me.colPrecioCostoIVASimple, Me.colPrecioCostoSimple2, Me.colPrecioCostoTotalSimple2, Me.colTIEPS, Me.colMerma2, Me.colClass22, Me.colArea2, Me.colAlmacen2, Me.GridColumn2, Me.colRetencionISR, Me.colRetencionIVA, Me.colIEPS, Me.colTasaIEPS, Me.colIDObra, Me.colIDProductoActivoFijo, Me.colPromoComision, Me.colPromoDescuento, Me.colPromoPrecio, Me.BandedGridColumn1, Me.colNombreTipoProd3, Me.colIDRef, Me.colConfirmadoPor3, Me.colPaqPaquetes, Me.colPaqUnidadesPack3, Me.colPaqCostoPack3, Me.NoDeducibleColumn, Me.colPaqDescuentoPack})
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.Visible = True
        Me.colConceptoAdic3.FieldName = "ConceptoAdic"
        Me.colConceptoAdic3.Visible = True
        Me.colCantidad4.FieldName = "Cantidad"
        Me.colCantidad4.Visible = True
        Me.colPrecioCosto2.FieldName = "PrecioCosto"
        Me.colPrecioCosto2.Visible = True
        Me.colTasaIVA.FieldName = "TasaIVA"
        Me.colTasaIVA.Visible = True
        Me.colDescuento2.FieldName = "Descuento"
        Me.colDescuento2.Visible = True
        Me.colImporteCostoTotal2.FieldName = "ImporteCostoTotal"
        Me.colImporteCostoTotal2.Visible = True
        Me.colEstado4.FieldName = "Estado"
        Me.colEstado4.Visible = True
        Me.colPrecio2.FieldName = "Precio"
        Me.colPrecio2.Visible = True
        Me.colFactor2.FieldName = "Factor"
        Me.colFactor2.Visible = True
        Me.colMoneda2.FieldName = "Moneda"
        Me.colMoneda2.Visible = True
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.colPorcDescuento2.FieldName = "PorcDescuento"
        Me.colPorcDescuento2.Visible = True
        Me.colTipoCambio2.FieldName = "TipoCambio"
        Me.colTipoCambio2.Visible = True
        Me.colClass13.FieldName = "Class13"
        Me.colClass13.Visible = True
        Me.colIVA.FieldName = "IVA"
        Me.colIVA.Visible = True
        Me.colImpuesto12.FieldName = "Impuesto12"
        Me.colImpuesto12.Visible = True
        Me.colImpuesto22.FieldName = "Impuesto22"
        Me.colImpuesto22.Visible = True
        Me.colImpuesto32.FieldName = "Impuesto32"
        Me.colImpuesto32.Visible = True
        Me.colLote2.FieldName = "Lote"
        Me.colLote2.Visible = True
        Me.colLoteExistencia2.FieldName = "LoteExistencia"
        Me.colLoteExistencia2.Visible = True
        Me.colLoteRef2.FieldName = "LoteRef"
        Me.colLoteRef2.Visible = True
        Me.colNumeroParte2.FieldName = "NumeroParte"
        Me.colNumeroParte2.Visible = True
        Me.colNumeroSerie2.FieldName = "NumeroSerie"
        Me.colNumeroSerie2.Visible = True
        Me.colNValor114.FieldName = "NValor114"
        Me.colNValor114.Visible = True
        Me.colNValor25.FieldName = "NValor25"
        Me.colNValor25.Visible = True
        Me.colUId.FieldName = "UId"
        Me.colUId.Visible = True
        Me.colTipoMovimiento3.FieldName = "TipoMovimiento"
        Me.colTipoMovimiento3.Visible = True
        Me.colID.FieldName = "ID"
        Me.colID.Visible = True
        Me.colFecha6.FieldName = "Fecha"
        Me.colFecha6.Visible = True
        Me.colFechaCaducidad2.FieldName = "FechaCaducidad"
        Me.colFechaCaducidad2.Visible = True
        Me.colImporteCosto2.FieldName = "ImporteCosto"
        Me.colImporteCosto2.Visible = True
        Me.colImporteCostoConDescuento2.FieldName = "ImporteCostoConDescuento"
        Me.colImporteCostoConDescuento2.Visible = True
        Me.colImporteCostoIVA.FieldName = "ImporteCostoIVA"
        Me.colImporteCostoIVA.Visible = True
        Me.colPrecioCostoDescuentoSimple2.FieldName = "PrecioCostoDescuentoSimple"
        Me.colPrecioCostoDescuentoSimple2.Visible = True
        Me.colPrecioCostoIVASimple.FieldName = "PrecioCostoIVASimple"
        Me.colPrecioCostoIVASimple.Visible = True
        Me.colPrecioCostoSimple2.FieldName = "PrecioCostoSimple"
        Me.colPrecioCostoSimple2.Visible = True
        Me.colPrecioCostoTotalSimple2.FieldName = "PrecioCostoTotalSimple"
        Me.colPrecioCostoTotalSimple2.Visible = True
        Me.colTIEPS.FieldName = "TIEPS"
        Me.colTIEPS.Visible = True
        Me.colMerma2.FieldName = "Merma"
        Me.colMerma2.Visible = True
        Me.colClass22.FieldName = "Class22"
        Me.colClass22.Visible = True
        Me.colArea2.FieldName = "Area"
        Me.colArea2.Visible = True
        Me.colAlmacen2.FieldName = "Almacen"
        Me.colAlmacen2.Visible = True
        Me.GridColumn2.Caption = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.colRetencionISR.FieldName = "RetencionISR"
        Me.colRetencionISR.Visible = True
        Me.colRetencionIVA.FieldName = "RetencionIVA"
        Me.colRetencionIVA.Visible = True
        Me.colIEPS.FieldName = "IEPS"
        Me.colIEPS.Visible = True
        Me.colTasaIEPS.FieldName = "TasaIEPS"
        Me.colTasaIEPS.Visible = True
        Me.colIDObra.FieldName = "IDObra"
        Me.colIDObra.Visible = True
        Me.colIDProductoActivoFijo.FieldName = "IDProductoActivoFijo"
        Me.colIDProductoActivoFijo.Visible = True
        Me.colPromoComision.FieldName = "PromoComision"
        Me.colPromoComision.Visible = True
        Me.colPromoDescuento.FieldName = "PromoDescuento"
        Me.colPromoDescuento.Visible = True
        Me.colPromoPrecio.FieldName = "PromoPrecio"
        Me.colPromoPrecio.Visible = True
        Me.BandedGridColumn1.Caption = "BandedGridColumn1"
        Me.BandedGridColumn1.Visible = True
        Me.colNombreTipoProd3.FieldName = "NombreTipoProd"
        Me.colNombreTipoProd3.Visible = True
        Me.colIDRef.FieldName = "IDRef"
        Me.colIDRef.Visible = True
        Me.colConfirmadoPor3.FieldName = "ConfirmadoPor"
        Me.colConfirmadoPor3.Visible = True
        Me.colPaqPaquetes.FieldName = "PaqPaquetes"
        Me.colPaqPaquetes.Visible = True
        Me.colPaqUnidadesPack3.FieldName = "PaqUnidadesPack"
        Me.colPaqUnidadesPack3.Visible = True
        Me.colPaqCostoPack3.FieldName = "PaqCostoPack"
        Me.colPaqCostoPack3.Visible = True
        Me.NoDeducibleColumn.Caption = "NoDeducibleColumn"
        Me.NoDeducibleColumn.Visible = True
        Me.colPaqDescuentoPack.FieldName = "PaqDescuentoPack"
        Me.colPaqDescuentoPack.Visible = True
        Me.GridViewSeleccion.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNoDeducible, Me.colConceptoAdic, Me.colCantidad, Me.colPrecioCosto, Me.colDescuento, Me.colImporteCostoTotal, Me.colEstado, Me.colPrecio, Me.colFactor, Me.colMoneda, Me.colPorcDescuento, Me.colTipoCambio, Me.colClass1, Me.colImpuesto1, Me.colImpuesto2, Me.colImpuesto3, Me.colLote, Me.colLoteExistencia, Me.colLoteRef, Me.colNumeroParte, Me.colNumeroSerie, Me.colNValor1, Me.colNValor2, Me.colU_ID, Me.colTipoMovimiento, Me.colFecha, Me.colFechaCaducidad, Me.colImporteCosto, Me.colImporteCostoConDescuento, Me.colPrecioCostoDescuentoSimple, Me.colPrecioCostoSimple, Me.colPrecioCostoTotalSimple, Me.colMerma, Me.colClass2, Me.colArea, Me.colAlmacen, Me.colPromo_Comision, Me.colPromo_Descuento, Me.colPromo_Precio, Me.colNombreTipoProd, Me.colConfirmadoPor, Me.colPaqUnidadesPack, Me.colPaqCostoPack})
        Me.colNoDeducible.FieldName = "NoDeducible"
        Me.colNoDeducible.Visible = True
        Me.colConceptoAdic.FieldName = "ConceptoAdic"
        Me.colConceptoAdic.Visible = True
        Me.colCantidad.FieldName = "Cantidad"
        Me.colCantidad.Visible = True
        Me.colPrecioCosto.FieldName = "PrecioCosto"
        Me.colPrecioCosto.Visible = True
        Me.colDescuento.FieldName = "Descuento"
        Me.colDescuento.Visible = True
        Me.colImporteCostoTotal.FieldName = "ImporteCostoTotal"
        Me.colImporteCostoTotal.Visible = True
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.Visible = True
        Me.colPrecio.FieldName = "Precio"
        Me.colPrecio.Visible = True
        Me.colFactor.FieldName = "Factor"
        Me.colFactor.Visible = True
        Me.colMoneda.FieldName = "Moneda"
        Me.colMoneda.Visible = True
        Me.colPorcDescuento.FieldName = "PorcDescuento"
        Me.colPorcDescuento.Visible = True
        Me.colTipoCambio.FieldName = "TipoCambio"
        Me.colTipoCambio.Visible = True
        Me.colClass1.FieldName = "Class1"
        Me.colClass1.Visible = True
        Me.colImpuesto1.FieldName = "Impuesto1"
        Me.colImpuesto1.Visible = True
        Me.colImpuesto2.FieldName = "Impuesto2"
        Me.colImpuesto2.Visible = True
        Me.colImpuesto3.FieldName = "Impuesto3"
        Me.colImpuesto3.Visible = True
        Me.colLote.FieldName = "Lote"
        Me.colLote.Visible = True
        Me.colLoteExistencia.FieldName = "LoteExistencia"
        Me.colLoteExistencia.Visible = True
        Me.colLoteRef.FieldName = "LoteRef"
        Me.colLoteRef.Visible = True
        Me.colNumeroParte.FieldName = "NumeroParte"
        Me.colNumeroParte.Visible = True
        Me.colNumeroSerie.FieldName = "NumeroSerie"
        Me.colNumeroSerie.Visible = True
        Me.colNValor1.FieldName = "NValor1"
        Me.colNValor1.Visible = True
        Me.colNValor2.FieldName = "NValor2"
        Me.colNValor2.Visible = True
        Me.colU_ID.FieldName = "U_ID"
        Me.colU_ID.Visible = True
        Me.colTipoMovimiento.FieldName = "TipoMovimiento"
        Me.colTipoMovimiento.Visible = True
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Visible = True
        Me.colFechaCaducidad.FieldName = "FechaCaducidad"
        Me.colFechaCaducidad.Visible = True
        Me.colImporteCosto.FieldName = "ImporteCosto"
        Me.colImporteCosto.Visible = True
        Me.colImporteCostoConDescuento.FieldName = "ImporteCostoConDescuento"
        Me.colImporteCostoConDescuento.Visible = True
        Me.colPrecioCostoDescuentoSimple.FieldName = "PrecioCostoDescuentoSimple"
        Me.colPrecioCostoDescuentoSimple.Visible = True
        Me.colPrecioCostoSimple.FieldName = "PrecioCostoSimple"
        Me.colPrecioCostoSimple.Visible = True
        Me.colPrecioCostoTotalSimple.FieldName = "PrecioCostoTotalSimple"
        Me.colPrecioCostoTotalSimple.Visible = True
        Me.colMerma.FieldName = "Merma"
        Me.colMerma.Visible = True
        Me.colClass2.FieldName = "Class2"
        Me.colClass2.Visible = True
        Me.colArea.FieldName = "Area"
        Me.colArea.Visible = True
        Me.colAlmacen.FieldName = "Almacen"
        Me.colAlmacen.Visible = True
        Me.colPromo_Comision.FieldName = "Promo_Comision"
        Me.colPromo_Comision.Visible = True
        Me.colPromo_Descuento.FieldName = "Promo_Descuento"
        Me.colPromo_Descuento.Visible = True
        Me.colPromo_Precio.FieldName = "Promo_Precio"
        Me.colPromo_Precio.Visible = True
        Me.colNombreTipoProd.FieldName = "NombreTipoProd"
        Me.colNombreTipoProd.Visible = True
        Me.colConfirmadoPor.FieldName = "ConfirmadoPor"
        Me.colConfirmadoPor.Visible = True
        Me.colPaqUnidadesPack.FieldName = "PaqUnidadesPack"
        Me.colPaqUnidadesPack.Visible = True
        Me.colPaqCostoPack.FieldName = "PaqCostoPack"
        Me.colPaqCostoPack.Visible = True
        Me.ItemForIDCliente.Control = Me.IDClienteLookUpEdit
        Me.ItemForIDCliente.Text = "ItemForIDCliente"
        Me.ItemForIDDocumento.Control = Me.IDDocumentoSpinEdit
        Me.ItemForIDDocumento.Text = "ItemForIDDocumento"
        Me.ItemForNumSuc.Control = Me.NumSucLookUpEdit
        Me.ItemForNumSuc.Text = "ItemForNumSuc"
        Me.ItemForTipoMovimiento.Control = Me.TipoMovimientoLookUpEdit
        Me.ItemForTipoMovimiento.Text = "ItemForTipoMovimiento"
        Me.ItemForArea.Control = Me.AreaLookUpEdit
        Me.ItemForArea.Text = "ItemForArea"
        Me.ItemForAlmacen.Control = Me.AlmacenLookUpEdit
        Me.ItemForAlmacen.Text = "ItemForAlmacen"
        Me.ItemForFecha.Control = Me.FechaDateEdit
        Me.ItemForFecha.Text = "ItemForFecha"
        Me.ItemForConcepto.Control = Me.ConceptoMemoEdit
        Me.ItemForConcepto.Text = "ItemForConcepto"
        Me.ItemForCategoria1.Control = Me.Categoria1ComboBoxEdit
        Me.ItemForCategoria1.Text = "ItemForCategoria1"
        Me.ItemForCategoria2.Control = Me.Categoria2TextEdit
        Me.ItemForCategoria2.Text = "ItemForCategoria2"
        Me.ItemForNValor1.Control = Me.NValor1SpinEdit
        Me.ItemForNValor1.Text = "ItemForNValor1"
        Me.ItemForNValor2.Control = Me.NValor2SpinEdit
        Me.ItemForNValor2.Text = "ItemForNValor2"
        Me.ItemForFecha1.Control = Me.Fecha1DateEdit
        Me.ItemForFecha1.Text = "ItemForFecha1"
        Me.ItemForFecha2.Control = Me.Fecha2DateEdit
        Me.ItemForFecha2.Text = "ItemForFecha2"
        Me.ItemForFechaVencimiento.Control = Me.FechaVencimientoDateEdit
        Me.ItemForFechaVencimiento.Text = "ItemForFechaVencimiento"
        Me.ItemForNombreProveedor.Control = Me.NombreProveedorTextEdit
        Me.ItemForNombreProveedor.Text = "ItemForNombreProveedor"
        Me.ItemForNombreCliente.Control = Me.NombreClienteTextEdit
        Me.ItemForNombreCliente.Text = "ItemForNombreCliente"
        Me.ItemForIDObra.Control = Me.IDObraSpinEdit
        Me.ItemForIDObra.Text = "ItemForIDObra"
        Me.ItemForIDCatalogo1.Control = Me.IDCatalogo1TextEdit
        Me.ItemForIDCatalogo1.Text = "ItemForIDCatalogo1"
        Me.ItemForIDCatalogo2.Control = Me.IDCatalogo2TextEdit
        Me.ItemForIDCatalogo2.Text = "ItemForIDCatalogo2"
        Me.ItemForEstado.Control = Me.EstadoRadioGroup
        Me.ItemForEstado.Text = "ItemForEstado"
        Me.ItemForIDPersonalizado.Control = Me.IDPersonalizadoTextEdit
        Me.ItemForIDPersonalizado.Text = "ItemForIDPersonalizado"
        Me.ItemForEncadenamiento2.Control = Me.Encadenamiento2TextEdit
        Me.ItemForEncadenamiento2.Text = "ItemForEncadenamiento2"
        Me.ItemForCampo1.Control = Me.Campo1TextEdit
        Me.ItemForCampo1.Text = "ItemForCampo1"
        Me.ItemForCampo2.Control = Me.Campo2TextEdit
        Me.ItemForCampo2.Text = "ItemForCampo2"
        Me.ItemForIDMantenimiento.Control = Me.IDMantenimientoSpinEdit
        Me.ItemForIDMantenimiento.Text = "ItemForIDMantenimiento"
        Me.ItemForImporteAdicional1.Control = Me.ImporteAdicional1SpinEdit
        Me.ItemForImporteAdicional1.Text = "ItemForImporteAdicional1"
        Me.ItemForImporteAdicional2.Control = Me.ImporteAdicional2SpinEdit
        Me.ItemForImporteAdicional2.Text = "ItemForImporteAdicional2"
        Me.ItemForFechaAprobado1.Control = Me.FechaAprobado1DateEdit
        Me.ItemForFechaAprobado1.Text = "ItemForFechaAprobado1"
        Me.ItemForFechaAprobado2.Control = Me.FechaAprobado2DateEdit
        Me.ItemForFechaAprobado2.Text = "ItemForFechaAprobado2"
        Me.ItemForNoContabilizado.Control = Me.NoContabilizadoCheckEdit
        Me.ItemForNoContabilizado.Text = "ItemForNoContabilizado"
        Me.ItemForUserAprobado1.Control = Me.UserAprobado1TextEdit
        Me.ItemForUserAprobado1.Text = "ItemForUserAprobado1"
        Me.ItemForUserAprobado2.Control = Me.UserAprobado2TextEdit
        Me.ItemForUserAprobado2.Text = "ItemForUserAprobado2"
        Me.ItemForCreatedBy.Control = Me.CreatedByTextEdit
        Me.ItemForCreatedBy.Text = "ItemForCreatedBy"
        Me.ItemForCreatedTime.Control = Me.CreatedTimeDateEdit
        Me.ItemForCreatedTime.Text = "ItemForCreatedTime"
        Me.ItemForImpresiones.Control = Me.ImpresionesTextEdit
        Me.ItemForImpresiones.Text = "ItemForImpresiones"
        Me.ItemForUId.Control = Me.UIdTextEdit
        Me.ItemForUId.Text = "ItemForUId"
        Me.LayoutControlItem3.Control = Me.DateEdit3
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem4.Control = Me.DateEdit2
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.ItemForFechaAprobado3.Control = Me.FechaAprobado3DateEdit
        Me.ItemForFechaAprobado3.Text = "ItemForFechaAprobado3"
        Me.ItemForUserAprobado3.Control = Me.UserAprobado3TextEdit
        Me.ItemForUserAprobado3.Text = "ItemForUserAprobado3"
        Me.ItemForFechaAprobado.Control = Me.FechaAprobadoDateEdit
        Me.ItemForFechaAprobado.Text = "ItemForFechaAprobado"
        Me.LayoutControlItem1.Control = Me.UserAprobadoTextEdit
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem2.Control = Me.DateEdit1
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem5.Control = Me.TextEdit3
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.ItemForUserAprobado.Control = Me.TextEdit2
        Me.ItemForUserAprobado.Text = "ItemForUserAprobado"
        Me.LayoutControlItem6.Control = Me.TextEdit1
        Me.LayoutControlItem6.Text = "LayoutControlItem6"
        Me.ItemForU_ID.Control = Me.U_IDTextEdit
        Me.ItemForU_ID.Text = "ItemForU_ID"
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NoContabilizadoCheckEdit.Text = "NoContabilizadoCheckEdit"
        Me.DataLayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ProductosPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.ProductosPanel.Width = 100
        Me.ProductosPanel.Text = "ProductosPanel"
        Me.DockPanelThreeContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelContainer1.Text = "panelContainer1"
        Me.PanelContainer2.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelContainer2.Width = 100
        Me.PanelContainer2.Text = "PanelContainer2"
        Me.InformacionDocumentoPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.InformacionDocumentoPanel.Width = 100
        Me.InformacionDocumentoPanel.Text = "InformacionDocumentoPanel"
        Me.DockPanelOneContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanelFour.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanelFour.Width = 100
        Me.DockPanelFour.Text = "DockPanelFour"
        Me.DockPanel4_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InfoAdicionalPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.InfoAdicionalPanel.Width = 100
        Me.InfoAdicionalPanel.Text = "InfoAdicionalPanel"
        Me.DockPanelTwoContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanelFive.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanelFive.Width = 100
        Me.DockPanelFive.Text = "DockPanelFive"
        Me.DockPanel5_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.DockPanel3_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel4.Width = 100
        Me.DockPanel4.Text = "DockPanel4"
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel5.Width = 100
        Me.DockPanel5.Text = "DockPanel5"
        Me.DataLayoutControl1.Controls.Add(Me.IDDocumentoSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NumSucLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TipoMovimientoLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AreaLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AlmacenLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ConceptoMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDClienteLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.EstadoRadioGroup)
        Me.DataLayoutControl1.Controls.Add(Me.Categoria2TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NValor1SpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NValor2SpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Fecha1DateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Fecha2DateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaVencimientoDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NombreProveedorTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NombreClienteTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDObraSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDCatalogo1TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDCatalogo2TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Categoria1ComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDPersonalizadoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Encadenamiento2TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Campo1TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Campo2TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDMantenimientoSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ImporteAdicional1SpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ImporteAdicional2SpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaAprobado1DateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaAprobado2DateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NoContabilizadoCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.UserAprobado1TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.UserAprobado2TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CreatedByTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CreatedTimeDateEdit)
        Me.DataLayoutControl2.Controls.Add(Me.TextEdit1)
        Me.DataLayoutControl2.Controls.Add(Me.TextEdit2)
        Me.DataLayoutControl2.Controls.Add(Me.TextEdit3)
        Me.DataLayoutControl2.Controls.Add(Me.DateEdit1)
        Me.DataLayoutControl2.Controls.Add(Me.ImpresionesTextEdit)
        Me.DataLayoutControl2.Controls.Add(Me.UIdTextEdit)
        Me.DataLayoutControl2.Controls.Add(Me.FechaAprobado3DateEdit)
        Me.DataLayoutControl2.Controls.Add(Me.UserAprobado3TextEdit)
        Me.DataLayoutControl2.Controls.Add(Me.FechaAprobadoDateEdit)
        Me.DataLayoutControl2.Controls.Add(Me.UserAprobadoTextEdit)
        Me.DataLayoutControl2.Controls.Add(Me.DateEdit2)
        Me.DataLayoutControl2.Controls.Add(Me.DateEdit3)
        Me.DataLayoutControl2.Controls.Add(Me.BarcodeReaderTxt)
        Me.DataLayoutControl2.Controls.Add(Me.U_IDTextEdit)
        Me.ProductosPanel.Controls.Add(Me.DockPanelThreeContainer)
        Me.InformacionDocumentoPanel.Controls.Add(Me.DockPanelOneContainer)
        Me.DockPanel4.Controls.Add(Me.DockPanel4_Container)
        Me.InfoAdicionalPanel.Controls.Add(Me.DockPanelTwoContainer)
        Me.DockPanel5.Controls.Add(Me.DockPanel5_Container)
        Me.DockPanel5_Container.Controls.Add(Me.GridControl3)
        Me.DockPanel5_Container.Controls.Add(Me.StandaloneBarDockControl2)
        Me.DockPanel5_Container.Controls.Add(Me.StandaloneBarDockControl3)
        Me.DockPanelFive.Controls.Add(Me.DockPanel3_Container)
        Me.DockPanelFour.Controls.Add(Me.DockPanel1_Container)
        Me.PanelContainer2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanelThreeContainer.Controls.Add(Me.DataLayoutControl1)
        Me.DockPanelOneContainer.Controls.Add(Me.GridControl2)
        Me.DockPanel4_Container.Controls.Add(Me.DataLayoutControl2)
        '
        'ApprovalRibbonForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.StandaloneBarDockControl1)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom7)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight4)
        Me.Controls.Add(Me.ProductosPanel)
        Me.Controls.Add(Me.PanelContainer2)
        Me.Controls.Add(Me.InformacionDocumentoPanel)
        Me.Controls.Add(Me.DockPanelFour)
        Me.Controls.Add(Me.InfoAdicionalPanel)
        Me.Controls.Add(Me.DockPanelFive)
        Me.Controls.Add(Me.DockPanel4)
        Me.Controls.Add(Me.DockPanel5)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Ribbon = Me.RibbonControl1
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Name = "ApprovalRibbonForm"
        Me.Text = "ApprovalRibbonForm"
    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents DocumentosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IDDocumentoSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents NumSucLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TipoMovimientoLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents AreaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents AlmacenLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ItemForIDCliente As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDDocumento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNumSuc As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTipoMovimiento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForArea As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAlmacen As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DetalleComprasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents InfoAdicionalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDCampo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor111 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ProveedoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SucursalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TiposMovimientoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AreasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AlmacenesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents CamposPersonalizadosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FiltroLabel As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents CargaAsync As System.ComponentModel.BackgroundWorker
    Friend WithEvents FechaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ItemForFecha As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ConceptoMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents ItemForConcepto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IDClienteLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ClientesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents RepositoryItemRadioGroup1 As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colIDInfo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents EstadoRadioGroup As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents Categoria2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NValor1SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents NValor2SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Fecha1DateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Fecha2DateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaVencimientoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents NombreProveedorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NombreClienteTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDObraSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents IDCatalogo1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDCatalogo2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForCategoria1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCategoria2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFecha1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFecha2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaVencimiento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNombreProveedor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNombreCliente As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDObra As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDCatalogo1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDCatalogo2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForEstado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SysaVia As ElraDor.MbDataSet
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem3 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ImporteLbl As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem3 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents IVALbl As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents DescuentoLbl As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents TotalLbl As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents SubTotalLbl As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents InfoLbl As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents CargaAsync2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Categoria1ComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents IDPersonalizadoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Encadenamiento2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Campo1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Campo2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDMantenimientoSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ImporteAdicional1SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ImporteAdicional2SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents FechaAprobado1DateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaAprobado2DateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents NoContabilizadoCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents UserAprobado1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents UserAprobado2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForIDPersonalizado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEncadenamiento2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCampo1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCampo2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDMantenimiento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForImporteAdicional1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForImporteAdicional2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaAprobado1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaAprobado2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNoContabilizado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForUserAprobado1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForUserAprobado2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents CreatedByTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CreatedTimeDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ItemForCreatedBy As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCreatedTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents RepositoryItemLookUpEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents Catalogos1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colIDProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colConceptoAdic3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCantidad4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioCosto2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTasaIVA As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescuento2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteCostoTotal2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstado4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecio2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFactor2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMoneda2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPorcDescuento2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoCambio2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colClass13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIVA As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImpuesto12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImpuesto22 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImpuesto32 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLote2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLoteExistencia2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLoteRef2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumeroParte2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumeroSerie2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor114 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor25 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colUId As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoMovimiento3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaCaducidad2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteCosto2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteCostoConDescuento2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteCostoIVA As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioCostoDescuentoSimple2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioCostoIVASimple As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioCostoSimple2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioCostoTotalSimple2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTIEPS As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMerma2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colClass22 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colArea2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAlmacen2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colRetencionISR As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRetencionIVA As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIEPS As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTasaIEPS As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colIDObra As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemLookUpEdit7 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colIDProductoActivoFijo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemLookUpEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ObrasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ActivosFijosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage5 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents colPromoComision As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPromoDescuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPromoPrecio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemLookUpEdit8 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem27 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem28 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem29 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage6 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem30 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem31 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents DataLayoutControl2 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ImpresionesTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents UIdTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaAprobado3DateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents UserAprobado3TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaAprobadoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents UserAprobadoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit3 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForImpresiones As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForUId As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TabbedControlGroup1 As DevExpress.XtraLayout.TabbedControlGroup
    Friend WithEvents LayoutControlGroup9 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup11 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup10 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForFechaAprobado3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForUserAprobado3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaAprobado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForUserAprobado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RibbonPageGroup13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup14 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem32 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup15 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem33 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents HerramientasBar As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem34 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom7 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight4 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem35 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem36 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem37 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem38 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem39 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup16 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colNombreTipoProd3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem41 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem42 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colIDRef As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem40 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem45 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup17 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem46 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem47 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemLookUpEdit9 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BarButtonItem48 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colConfirmadoPor3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents PaquetesBand As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colPaqPaquetes As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPaqUnidadesPack3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPaqCostoPack3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand8 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand64 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand74 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand44 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand55 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand93 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents NoDeducibleColumn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ActionButton49 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup18 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ActionButton50 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup19 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ActionButton51 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup20 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem52 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem53 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ActionButton54 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ActionButton55 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem56 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ActionButton57 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolPage7 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup21 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colPaqDescuentoPack As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ActionButton58 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ActionButton59 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem60 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ActionButton61 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ActionButton62 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem63 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem64 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemLookUpEdit10 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ActionButton65 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockingManager As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents ProductosPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanelThreeContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents PanelContainer2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents InformacionDocumentoPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanelOneContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanelFour As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents InfoAdicionalPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanelTwoContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents DockPanelFive As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel5_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents BarcodeReaderTxt As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents StandaloneBarDockControl3 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents ActionBar As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem66 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ActionButton67 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ActionButton68 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridViewSeleccion As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents GridBand10 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents ActionButton69 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ActionButton70 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ActionButton71 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ActionButton72 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem73 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem74 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem75 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup22 As DevExpress.XtraBars.Ribbon.RibbonPageGroup

#Region "Declaraciones varias"

    Private _sessionState As HistoryTracker
    Private cFecha As String
    Private cFechaVencimiento As String
    Private mkTotal As StandardModuleTwo.ModeFlagsThree
    Private mkDescuentos As Double
    Private _lookupCache As System.Collections.Hashtable
    Private _onLoadFunction As Integer
    Private Data As DataSet
    Private LookFM As String
    Private loading As Boolean
    Private _lastValue As Object
    Private _isPrinting As Boolean
    Private OldPuenteTime As Object
    Private AutoLookUpEditProveedores As Boolean
    Private Diametro As Double
    Private _dataSetProcessor As DataSetProcessor
    Private _columnLayout As ColumnLayout
    Private _approvalInfo As ApprovalInfo
    Private _auditInfo As AuditInfo
    Private cFechaIni As String

#End Region

End Class
End Namespace
