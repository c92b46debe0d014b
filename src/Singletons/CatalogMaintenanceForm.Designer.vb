Namespace Singletons
Partial Class CatalogMaintenanceForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private _components As System.ComponentModel.IContainer

    Private _initialText As String
    Private _documentService As StandardModuleTwo.ModeFlagsThree
    Private _firstAmount As Decimal
    Private _secondAmount As Decimal
    Private _currentValue As Integer
    Private TotalAmount As Decimal
    Private _extraText As String
    Private LineCount As Integer
    Private _lookupTable As System.Collections.Hashtable

    Public Sub New()
        _initialText = ""
        _documentService = CType(PrimaryResource.GetConstant(1835232), StandardModuleTwo.ModeFlagsThree)
        _firstAmount = PrimaryResource.GetDecimalConstant(1835236)
        _secondAmount = PrimaryResource.GetDecimalConstant(1835244)
        _currentValue = PrimaryResource.GetConstant(1835252)
        TotalAmount = PrimaryResource.GetDecimalConstant(1835256)
        _extraText = ""
        LineCount = PrimaryResource.GetConstant(1835264)
        ScreenSettings.SetOnLoadFuncion(Me, PrimaryResource.GetConstant(1835268))
        ScreenSettings.SetCamposValidarDocumentos(Me, New System.Collections.Hashtable())
        ScreenSettings.SetTipoMovimientoNuevo(Me, PrimaryResource.GetConstant(1835272))
        _lookupTable = New System.Collections.Hashtable()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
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
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.InfoAdicionalBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.colIDCampo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ProveedoresBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.SucursalesBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.TiposMovimientoBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.AreasBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.AlmacenesBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.StatusA = New DevExpress.XtraBars.BarEditItem()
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
        Me.ItemForEstado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SYSAVIA = New MbDataSet()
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
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ImporteLbl = New DevExpress.XtraBars.BarStaticItem()
        Me.IVALbl = New DevExpress.XtraBars.BarStaticItem()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.DescuentoLbl = New DevExpress.XtraBars.BarStaticItem()
        Me.TotalLbl = New DevExpress.XtraBars.BarStaticItem()
        Me.SubTotalLbl = New DevExpress.XtraBars.BarStaticItem()
        Me.InfoLbl = New DevExpress.XtraBars.BarStaticItem()
        Me.CargaAsync2 = New System.ComponentModel.BackgroundWorker()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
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
        Me.ItemForNoContabilizado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.CreatedByTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CreatedTimeDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.ItemForCreatedBy = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCreatedTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colIDProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colConceptoAdic = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioVenta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPorcDescuento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescuento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTasaIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteVentaTotal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMoneda = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoCambio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumeroParte = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumeroSerie = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAlmacen = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colArea = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaCaducidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colU_ID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteVenta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.colNValor1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteVentaConDescuento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteVentaIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.IDProveedorSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.Concepto2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ImpresionesSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.FechaFirma1DateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.Impresiones2SpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.FechaFirma2DateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.U_IDTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SelloTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CadenaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.AñoAprobacionSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.NumeroAprobacionTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SerieTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForImpresiones = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaFirma1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForImpresiones2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaFirma2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForU_ID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDProveedor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForConcepto2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForMetodoPago = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FolioTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.MetodoPagoComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemSearchLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIDProducto1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoBarra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMarca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModelo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNParte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNSerie = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKU = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImpuesto1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImpuesto2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImpuesto3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRetencionISR = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRetencionIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIEPS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClass1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClass2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.Catalogos1BindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.FACTURASTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CertificadoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SelloSATTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.UUIDSATTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaTimbradoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.CertificadoSATTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ResultadoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForFACTURAS = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCertificado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSelloSAT = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCertificadoSAT = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForResultado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup8 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.SeleccionadoCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.ItemForSeleccionado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup9 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.colGrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarCodeItem = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemTextEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me._components)
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.colObservaciones = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDObra = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDProductoActivoFijo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDProductoParent = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDPromo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDRef = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colNumSuc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ObrasBindigSource = New BindingSource(Me._components)
        Me.RepositoryItemLookUpEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colValor11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSAT_CuentaPredial = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TabbedControlGroup1 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.item4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForSello = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCadena = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAñoAprobacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSerie = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFolio = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNumeroAprobacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForUUIDSAT = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaTimbrado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.item2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForUserAprobado1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaAprobado1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForUserAprobado2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaAprobado2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FormaPagoCombo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem27 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem28 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage7 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colNombreTipoProd = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BarButtonItem29 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem30 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem31 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem32 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me._components)
        Me.HerramientasBar = New DevExpress.XtraBars.Bar()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem33 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem34 = New DevExpress.XtraBars.BarButtonItem()
        Me.colFecha1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoFactorISR = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoFactorIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTasaIEPS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTasaRetencionISR = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTasaRetencionIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem35 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem36 = New DevExpress.XtraBars.BarButtonItem()
        Me.NValor1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NValor2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ribbonGroup16 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.actionButton37 = New DevExpress.XtraBars.BarButtonItem()
        Me.actionButton38 = New DevExpress.XtraBars.BarButtonItem()
        Me.lookUpEditor8 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.actionButton39 = New DevExpress.XtraBars.BarButtonItem()
        Me.actionButton40 = New DevExpress.XtraBars.BarButtonItem()
        Me.actionButton41 = New DevExpress.XtraBars.BarButtonItem()
        Me.actionButton42 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribbonGroup17 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.actionButton43 = New DevExpress.XtraBars.BarButtonItem()
        Me.actionButton44 = New DevExpress.XtraBars.BarButtonItem()
        Me.actionButton45 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribbonGroup18 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.actionButton46 = New DevExpress.XtraBars.BarButtonItem()
        Me.actionButton47 = New DevExpress.XtraBars.BarButtonItem()
        Me.actionButton48 = New DevExpress.XtraBars.BarButtonItem()
        Me.actionButton49 = New DevExpress.XtraBars.BarButtonItem()
        Me.actionButton50 = New DevExpress.XtraBars.BarButtonItem()
        Me.actionButton51 = New DevExpress.XtraBars.BarButtonItem()
        Me.documentTypeLabel = New DevExpress.XtraEditors.LabelControl()
        Me.colIdDocumento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.actionButton52 = New DevExpress.XtraBars.BarButtonItem()
        Me.actionButton53 = New DevExpress.XtraBars.BarButtonItem()
        Me.actionButton54 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribbonGroup19 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.actionButton55 = New DevExpress.XtraBars.BarButtonItem()
        Me.actionButton56 = New DevExpress.XtraBars.BarButtonItem()
        Me.actionButton57 = New DevExpress.XtraBars.BarButtonItem()
        Me.SuspendLayout()
        '
        'SYSAVIA
        '
        Me.SYSAVIA.DataSetName = "MbDataSet"
        Me.SYSAVIA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DocumentosBindingSource
        '
        Me.DocumentosBindingSource.DataMember = "Documentos"
        Me.DocumentosBindingSource.DataSource = Me.SYSAVIA
        '
        'DetalleComprasBindingSource
        '
        Me.DetalleComprasBindingSource.DataMember = "DetalleCompras"
        Me.DetalleComprasBindingSource.DataSource = Me.SYSAVIA
        '
        'InfoAdicionalBindingSource
        '
        Me.InfoAdicionalBindingSource.DataMember = "InfoAdicional"
        Me.InfoAdicionalBindingSource.DataSource = Me.SYSAVIA
        '
        'ProveedoresBindingSource
        '
        Me.ProveedoresBindingSource.DataMember = "Proveedores"
        Me.ProveedoresBindingSource.DataSource = Me.SYSAVIA
        '
        'SucursalesBindingSource
        '
        Me.SucursalesBindingSource.DataMember = "Sucursales"
        Me.SucursalesBindingSource.DataSource = Me.SYSAVIA
        '
        'TiposMovimientoBindingSource
        '
        Me.TiposMovimientoBindingSource.DataMember = "TiposMovimiento"
        Me.TiposMovimientoBindingSource.DataSource = Me.SYSAVIA
        '
        'AreasBindingSource
        '
        Me.AreasBindingSource.DataMember = "Areas"
        Me.AreasBindingSource.DataSource = Me.SYSAVIA
        '
        'AlmacenesBindingSource
        '
        Me.AlmacenesBindingSource.DataMember = "Almacenes"
        Me.AlmacenesBindingSource.DataSource = Me.SYSAVIA
        '
        'CamposPersonalizadosBindingSource
        '
        Me.CamposPersonalizadosBindingSource.DataMember = "CamposPersonalizados"
        Me.CamposPersonalizadosBindingSource.DataSource = Me.SYSAVIA
        '
        'ProductosBindingSource
        '
        Me.ProductosBindingSource.DataMember = "Productos"
        Me.ProductosBindingSource.DataSource = Me.SYSAVIA
        '
        'ClientesBindingSource
        '
        Me.ClientesBindingSource.DataMember = "Clientes"
        Me.ClientesBindingSource.DataSource = Me.SYSAVIA
        '
        'Catalogos1BindingSource
        '
        Me.Catalogos1BindingSource.DataMember = "Catalogos1"
        Me.Catalogos1BindingSource.DataSource = Me.SYSAVIA
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "BarSubItem1"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        '
        'StatusA
        '
        Me.StatusA.Caption = "StatusA"
        Me.StatusA.Edit = Me.RepositoryItemLookUpEdit1
        '
        'FiltroLabel
        '
        Me.FiltroLabel.Caption = "FiltroLabel"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "BarSubItem2"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = "BarSubItem3"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "BarStaticItem1"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        '
        'ImporteLbl
        '
        Me.ImporteLbl.Caption = "ImporteLbl"
        '
        'IVALbl
        '
        Me.IVALbl.Caption = "IVALbl"
        '
        'DescuentoLbl
        '
        Me.DescuentoLbl.Caption = "DescuentoLbl"
        '
        'TotalLbl
        '
        Me.TotalLbl.Caption = "TotalLbl"
        '
        'SubTotalLbl
        '
        Me.SubTotalLbl.Caption = "SubTotalLbl"
        '
        'InfoLbl
        '
        Me.InfoLbl.Caption = "InfoLbl"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "BarButtonItem14"
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = "BarButtonItem15"
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "BarButtonItem16"
        '
        'BarButtonItem17
        '
        Me.BarButtonItem17.Caption = "BarButtonItem17"
        '
        'BarButtonItem18
        '
        Me.BarButtonItem18.Caption = "BarButtonItem18"
        '
        'BarButtonItem19
        '
        Me.BarButtonItem19.Caption = "BarButtonItem19"
        '
        'BarCodeItem
        '
        Me.BarCodeItem.Caption = "BarCodeItem"
        Me.BarCodeItem.Edit = Me.RepositoryItemTextEdit4
        '
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = "BarButtonItem20"
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Caption = "BarButtonItem21"
        '
        'BarButtonItem22
        '
        Me.BarButtonItem22.Caption = "BarButtonItem22"
        '
        'BarButtonItem23
        '
        Me.BarButtonItem23.Caption = "BarButtonItem23"
        '
        'BarButtonItem24
        '
        Me.BarButtonItem24.Caption = "BarButtonItem24"
        '
        'BarButtonItem25
        '
        Me.BarButtonItem25.Caption = "BarButtonItem25"
        '
        'BarButtonItem26
        '
        Me.BarButtonItem26.Caption = "BarButtonItem26"
        '
        'BarButtonItem27
        '
        Me.BarButtonItem27.Caption = "BarButtonItem27"
        '
        'BarButtonItem28
        '
        Me.BarButtonItem28.Caption = "BarButtonItem28"
        '
        'BarButtonItem29
        '
        Me.BarButtonItem29.Caption = "BarButtonItem29"
        '
        'BarButtonItem30
        '
        Me.BarButtonItem30.Caption = "BarButtonItem30"
        '
        'BarButtonItem31
        '
        Me.BarButtonItem31.Caption = "BarButtonItem31"
        '
        'BarButtonItem32
        '
        Me.BarButtonItem32.Caption = "BarButtonItem32"
        '
        'BarButtonItem33
        '
        Me.BarButtonItem33.Caption = "BarButtonItem33"
        '
        'BarButtonItem34
        '
        Me.BarButtonItem34.Caption = "BarButtonItem34"
        '
        'BarButtonItem35
        '
        Me.BarButtonItem35.Caption = "BarButtonItem35"
        '
        'BarButtonItem36
        '
        Me.BarButtonItem36.Caption = "BarButtonItem36"
        '
        'actionButton37
        '
        Me.actionButton37.Caption = "actionButton37"
        '
        'actionButton38
        '
        Me.actionButton38.Caption = "actionButton38"
        '
        'actionButton39
        '
        Me.actionButton39.Caption = "actionButton39"
        '
        'actionButton40
        '
        Me.actionButton40.Caption = "actionButton40"
        '
        'actionButton41
        '
        Me.actionButton41.Caption = "actionButton41"
        '
        'actionButton42
        '
        Me.actionButton42.Caption = "actionButton42"
        '
        'actionButton43
        '
        Me.actionButton43.Caption = "actionButton43"
        '
        'actionButton44
        '
        Me.actionButton44.Caption = "actionButton44"
        '
        'actionButton45
        '
        Me.actionButton45.Caption = "actionButton45"
        '
        'actionButton46
        '
        Me.actionButton46.Caption = "actionButton46"
        '
        'actionButton47
        '
        Me.actionButton47.Caption = "actionButton47"
        '
        'actionButton48
        '
        Me.actionButton48.Caption = "actionButton48"
        '
        'actionButton49
        '
        Me.actionButton49.Caption = "actionButton49"
        '
        'actionButton50
        '
        Me.actionButton50.Caption = "actionButton50"
        '
        'actionButton51
        '
        Me.actionButton51.Caption = "actionButton51"
        '
        'actionButton52
        '
        Me.actionButton52.Caption = "actionButton52"
        '
        'actionButton53
        '
        Me.actionButton53.Caption = "actionButton53"
        '
        'actionButton54
        '
        Me.actionButton54.Caption = "actionButton54"
        '
        'actionButton55
        '
        Me.actionButton55.Caption = "actionButton55"
        '
        'actionButton56
        '
        Me.actionButton56.Caption = "actionButton56"
        '
        'actionButton57
        '
        Me.actionButton57.Caption = "actionButton57"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarSubItem1, Me.BarButtonItem1, Me.BarButtonItem2, Me.StatusA, Me.FiltroLabel, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarSubItem2, Me.BarButtonItem7, Me.BarSubItem3, Me.BarButtonItem8, Me.BarStaticItem1, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem3, Me.ImporteLbl, Me.IVALbl, Me.DescuentoLbl, Me.TotalLbl, Me.SubTotalLbl, Me.InfoLbl, Me.BarButtonItem13, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarCodeItem, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem23, Me.BarButtonItem24, Me.BarButtonItem25, Me.BarButtonItem26, Me.BarButtonItem27, Me.BarButtonItem28, Me.BarButtonItem29, Me.BarButtonItem30, Me.BarButtonItem31, Me.BarButtonItem32, Me.BarButtonItem33, Me.BarButtonItem34, Me.BarButtonItem35, Me.BarButtonItem36, Me.actionButton37, Me.actionButton38, Me.actionButton39, Me.actionButton40, Me.actionButton41, Me.actionButton42, Me.actionButton43, Me.actionButton44, Me.actionButton45, Me.actionButton46, Me.actionButton47, Me.actionButton48, Me.actionButton49, Me.actionButton50, Me.actionButton51, Me.actionButton52, Me.actionButton53, Me.actionButton54, Me.actionButton55, Me.actionButton56, Me.actionButton57})
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2, Me.RibbonPage3, Me.RibbonPage4, Me.RibbonPage5, Me.RibbonPage6, Me.RibbonPage7})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemComboBox1, Me.RepositoryItemDateEdit1, Me.RepositoryItemRadioGroup1, Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemProgressBar1, Me.RepositoryItemComboBox2, Me.RepositoryItemLookUpEdit4, Me.RepositoryItemCalcEdit1, Me.RepositoryItemTextEdit3, Me.RepositoryItemSearchLookUpEdit1, Me.RepositoryItemLookUpEdit5, Me.RepositoryItemTextEdit4, Me.RepositoryItemLookUpEdit6, Me.RepositoryItemLookUpEdit7, Me.RepositoryItemMemoEdit1, Me.lookUpEditor8})
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup4})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup5, Me.RibbonPageGroup3, Me.RibbonPageGroup6})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "RibbonPage3"
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup8, Me.RibbonPageGroup9})
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "RibbonPage4"
        '
        'RibbonPage5
        '
        Me.RibbonPage5.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup7})
        Me.RibbonPage5.Name = "RibbonPage5"
        Me.RibbonPage5.Text = "RibbonPage5"
        '
        'RibbonPage6
        '
        Me.RibbonPage6.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup10, Me.RibbonPageGroup11})
        Me.RibbonPage6.Name = "RibbonPage6"
        Me.RibbonPage6.Text = "RibbonPage6"
        '
        'RibbonPage7
        '
        Me.RibbonPage7.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup12, Me.RibbonPageGroup13, Me.RibbonPageGroup14, Me.RibbonPageGroup15, Me.ribbonGroup16, Me.ribbonGroup17, Me.ribbonGroup18, Me.ribbonGroup19})
        Me.RibbonPage7.Name = "RibbonPage7"
        Me.RibbonPage7.Text = "RibbonPage7"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarSubItem1, Me.BarButtonItem1, Me.BarButtonItem2, Me.StatusA, Me.FiltroLabel, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarSubItem2, Me.BarButtonItem7, Me.BarSubItem3, Me.BarButtonItem8, Me.BarStaticItem1, Me.BarButtonItem9, Me.BarButtonItem10})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem3})
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.ImporteLbl, Me.IVALbl})
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.DescuentoLbl, Me.TotalLbl, Me.SubTotalLbl, Me.InfoLbl, Me.BarButtonItem13, Me.BarButtonItem11, Me.BarButtonItem12})
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "RibbonPageGroup6"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem14, Me.BarButtonItem15})
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "RibbonPageGroup8"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarCodeItem, Me.BarButtonItem20})
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "RibbonPageGroup9"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem23, Me.BarButtonItem24})
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "RibbonPageGroup7"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem25, Me.BarButtonItem26})
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.Text = "RibbonPageGroup10"
        '
        'RibbonPageGroup11
        '
        Me.RibbonPageGroup11.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem27, Me.BarButtonItem28})
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        Me.RibbonPageGroup11.Text = "RibbonPageGroup11"
        '
        'RibbonPageGroup12
        '
        Me.RibbonPageGroup12.Name = "RibbonPageGroup12"
        Me.RibbonPageGroup12.Text = "RibbonPageGroup12"
        '
        'RibbonPageGroup13
        '
        Me.RibbonPageGroup13.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem29, Me.BarButtonItem30})
        Me.RibbonPageGroup13.Name = "RibbonPageGroup13"
        Me.RibbonPageGroup13.Text = "RibbonPageGroup13"
        '
        'RibbonPageGroup14
        '
        Me.RibbonPageGroup14.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem31, Me.BarButtonItem32})
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        Me.RibbonPageGroup14.Text = "RibbonPageGroup14"
        '
        'RibbonPageGroup15
        '
        Me.RibbonPageGroup15.Name = "RibbonPageGroup15"
        Me.RibbonPageGroup15.Text = "RibbonPageGroup15"
        '
        'ribbonGroup16
        '
        Me.ribbonGroup16.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.actionButton37, Me.actionButton38, Me.actionButton39, Me.actionButton40, Me.actionButton41, Me.actionButton42})
        Me.ribbonGroup16.Name = "ribbonGroup16"
        Me.ribbonGroup16.Text = "ribbonGroup16"
        '
        'ribbonGroup17
        '
        Me.ribbonGroup17.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.actionButton43, Me.actionButton44, Me.actionButton45})
        Me.ribbonGroup17.Name = "ribbonGroup17"
        Me.ribbonGroup17.Text = "ribbonGroup17"
        '
        'ribbonGroup18
        '
        Me.ribbonGroup18.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.actionButton46, Me.actionButton47, Me.actionButton48, Me.actionButton49, Me.actionButton50, Me.actionButton51, Me.actionButton52, Me.actionButton53, Me.actionButton54})
        Me.ribbonGroup18.Name = "ribbonGroup18"
        Me.ribbonGroup18.Text = "ribbonGroup18"
        '
        'ribbonGroup19
        '
        Me.ribbonGroup19.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.actionButton55, Me.actionButton56, Me.actionButton57})
        Me.ribbonGroup19.Name = "ribbonGroup19"
        Me.ribbonGroup19.Text = "ribbonGroup19"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.HerramientasBar})
        Me.BarManager1.DockControls.AddRange(New System.Windows.Forms.Control() {Me.barDockControlTop, Me.barDockControlBottom, Me.barDockControlLeft, Me.barDockControlRight, Me.StandaloneBarDockControl1})
        Me.BarManager1.Form = Me
        '
        'HerramientasBar
        '
        Me.HerramientasBar.BarName = "HerramientasBar"
        Me.HerramientasBar.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem33, Me.BarButtonItem34, Me.BarButtonItem35, Me.BarButtonItem36})
        Me.HerramientasBar.Text = "HerramientasBar"
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.DocumentosBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.InfoAdicionalBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl2.Name = "GridControl2"
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDCampo, Me.colValor1, Me.colIDInfo})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.colIDCampo.FieldName = "IDCampo"
        Me.colIDCampo.VisibleIndex = 0
        Me.colValor1.FieldName = "Valor1"
        Me.colValor1.VisibleIndex = 1
        Me.colIDInfo.FieldName = "IDInfo"
        Me.colIDInfo.VisibleIndex = 2
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colIDProducto, Me.GridColumn1, Me.colConceptoAdic, Me.colCantidad, Me.colPrecioVenta, Me.colPorcDescuento, Me.colDescuento, Me.colTasaIVA, Me.colImporteVentaTotal, Me.colEstado, Me.colMoneda, Me.colTipoCambio, Me.colNumeroParte, Me.colNumeroSerie, Me.colAlmacen, Me.colArea, Me.colFechaCaducidad, Me.colID, Me.colU_ID, Me.colImporteVenta, Me.colNValor1, Me.colNValor2, Me.colNValor3, Me.colImporteVentaConDescuento, Me.colImporteVentaIVA, Me.colIVA, Me.colPrecio})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.VisibleIndex = 0
        Me.colConceptoAdic.FieldName = "ConceptoAdic"
        Me.colConceptoAdic.VisibleIndex = 2
        Me.colCantidad.FieldName = "Cantidad"
        Me.colCantidad.VisibleIndex = 3
        Me.colPrecioVenta.FieldName = "PrecioVenta"
        Me.colPrecioVenta.VisibleIndex = 4
        Me.colPorcDescuento.FieldName = "PorcDescuento"
        Me.colPorcDescuento.VisibleIndex = 5
        Me.colDescuento.FieldName = "Descuento"
        Me.colDescuento.VisibleIndex = 6
        Me.colTasaIVA.FieldName = "TasaIVA"
        Me.colTasaIVA.VisibleIndex = 7
        Me.colImporteVentaTotal.FieldName = "ImporteVentaTotal"
        Me.colImporteVentaTotal.VisibleIndex = 8
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.VisibleIndex = 9
        Me.colMoneda.FieldName = "Moneda"
        Me.colMoneda.VisibleIndex = 10
        Me.colTipoCambio.FieldName = "TipoCambio"
        Me.colTipoCambio.VisibleIndex = 11
        Me.colNumeroParte.FieldName = "NumeroParte"
        Me.colNumeroParte.VisibleIndex = 12
        Me.colNumeroSerie.FieldName = "NumeroSerie"
        Me.colNumeroSerie.VisibleIndex = 13
        Me.colAlmacen.FieldName = "Almacen"
        Me.colAlmacen.VisibleIndex = 14
        Me.colArea.FieldName = "Area"
        Me.colArea.VisibleIndex = 15
        Me.colFechaCaducidad.FieldName = "FechaCaducidad"
        Me.colFechaCaducidad.VisibleIndex = 16
        Me.colID.FieldName = "ID"
        Me.colID.VisibleIndex = 17
        Me.colU_ID.FieldName = "U_ID"
        Me.colU_ID.VisibleIndex = 18
        Me.colImporteVenta.FieldName = "ImporteVenta"
        Me.colImporteVenta.VisibleIndex = 19
        Me.colNValor1.FieldName = "NValor1"
        Me.colNValor1.VisibleIndex = 20
        Me.colNValor2.FieldName = "NValor2"
        Me.colNValor2.VisibleIndex = 21
        Me.colNValor3.FieldName = "NValor3"
        Me.colNValor3.VisibleIndex = 22
        Me.colImporteVentaConDescuento.FieldName = "ImporteVentaConDescuento"
        Me.colImporteVentaConDescuento.VisibleIndex = 23
        Me.colImporteVentaIVA.FieldName = "ImporteVentaIVA"
        Me.colImporteVentaIVA.VisibleIndex = 24
        Me.colIVA.FieldName = "IVA"
        Me.colIVA.VisibleIndex = 25
        Me.colPrecio.FieldName = "Precio"
        Me.colPrecio.VisibleIndex = 26
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDProducto1, Me.colCodigoBarra, Me.colMarca, Me.colModelo, Me.colNParte, Me.colNSerie, Me.colSKU, Me.colNombreProducto, Me.colImpuesto1, Me.colImpuesto2, Me.colImpuesto3, Me.colRetencionISR, Me.colRetencionIVA, Me.colIEPS, Me.colFecha, Me.colClass1, Me.colClass2, Me.colGrupo, Me.colObservaciones, Me.colIDObra, Me.colIDProductoActivoFijo, Me.colIDProductoParent, Me.colIDPromo, Me.colIDRef, Me.colNumSuc, Me.colValor11, Me.colValor2, Me.colValor3, Me.colValor4, Me.colValor5, Me.colSAT_CuentaPredial, Me.BandedGridColumn1, Me.colNombreTipoProd, Me.colFecha1, Me.colFecha2, Me.colFecha3, Me.colTipoFactorISR, Me.colTipoFactorIVA, Me.colTasaIEPS, Me.colTasaRetencionISR, Me.colTasaRetencionIVA, Me.colIdDocumento})
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.colIDProducto1.FieldName = "IDProducto1"
        Me.colIDProducto1.VisibleIndex = 0
        Me.colCodigoBarra.FieldName = "CodigoBarra"
        Me.colCodigoBarra.VisibleIndex = 1
        Me.colMarca.FieldName = "Marca"
        Me.colMarca.VisibleIndex = 2
        Me.colModelo.FieldName = "Modelo"
        Me.colModelo.VisibleIndex = 3
        Me.colNParte.FieldName = "NParte"
        Me.colNParte.VisibleIndex = 4
        Me.colNSerie.FieldName = "NSerie"
        Me.colNSerie.VisibleIndex = 5
        Me.colSKU.FieldName = "SKU"
        Me.colSKU.VisibleIndex = 6
        Me.colNombreProducto.FieldName = "NombreProducto"
        Me.colNombreProducto.VisibleIndex = 7
        Me.colImpuesto1.FieldName = "Impuesto1"
        Me.colImpuesto1.VisibleIndex = 8
        Me.colImpuesto2.FieldName = "Impuesto2"
        Me.colImpuesto2.VisibleIndex = 9
        Me.colImpuesto3.FieldName = "Impuesto3"
        Me.colImpuesto3.VisibleIndex = 10
        Me.colRetencionISR.FieldName = "RetencionISR"
        Me.colRetencionISR.VisibleIndex = 11
        Me.colRetencionIVA.FieldName = "RetencionIVA"
        Me.colRetencionIVA.VisibleIndex = 12
        Me.colIEPS.FieldName = "IEPS"
        Me.colIEPS.VisibleIndex = 13
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.VisibleIndex = 14
        Me.colClass1.FieldName = "Class1"
        Me.colClass1.VisibleIndex = 15
        Me.colClass2.FieldName = "Class2"
        Me.colClass2.VisibleIndex = 16
        Me.colGrupo.FieldName = "Grupo"
        Me.colGrupo.VisibleIndex = 17
        Me.colObservaciones.FieldName = "Observaciones"
        Me.colObservaciones.VisibleIndex = 18
        Me.colIDObra.FieldName = "IDObra"
        Me.colIDObra.VisibleIndex = 19
        Me.colIDProductoActivoFijo.FieldName = "IDProductoActivoFijo"
        Me.colIDProductoActivoFijo.VisibleIndex = 20
        Me.colIDProductoParent.FieldName = "IDProductoParent"
        Me.colIDProductoParent.VisibleIndex = 21
        Me.colIDPromo.FieldName = "IDPromo"
        Me.colIDPromo.VisibleIndex = 22
        Me.colIDRef.FieldName = "IDRef"
        Me.colIDRef.VisibleIndex = 23
        Me.colNumSuc.FieldName = "NumSuc"
        Me.colNumSuc.VisibleIndex = 24
        Me.colValor11.FieldName = "Valor11"
        Me.colValor11.VisibleIndex = 25
        Me.colValor2.FieldName = "Valor2"
        Me.colValor2.VisibleIndex = 26
        Me.colValor3.FieldName = "Valor3"
        Me.colValor3.VisibleIndex = 27
        Me.colValor4.FieldName = "Valor4"
        Me.colValor4.VisibleIndex = 28
        Me.colValor5.FieldName = "Valor5"
        Me.colValor5.VisibleIndex = 29
        Me.colSAT_CuentaPredial.FieldName = "SAT_CuentaPredial"
        Me.colSAT_CuentaPredial.VisibleIndex = 30
        Me.colNombreTipoProd.FieldName = "NombreTipoProd"
        Me.colNombreTipoProd.VisibleIndex = 32
        Me.colFecha1.FieldName = "Fecha1"
        Me.colFecha1.VisibleIndex = 33
        Me.colFecha2.FieldName = "Fecha2"
        Me.colFecha2.VisibleIndex = 34
        Me.colFecha3.FieldName = "Fecha3"
        Me.colFecha3.VisibleIndex = 35
        Me.colTipoFactorISR.FieldName = "TipoFactorISR"
        Me.colTipoFactorISR.VisibleIndex = 36
        Me.colTipoFactorIVA.FieldName = "TipoFactorIVA"
        Me.colTipoFactorIVA.VisibleIndex = 37
        Me.colTasaIEPS.FieldName = "TasaIEPS"
        Me.colTasaIEPS.VisibleIndex = 38
        Me.colTasaRetencionISR.FieldName = "TasaRetencionISR"
        Me.colTasaRetencionISR.VisibleIndex = 39
        Me.colTasaRetencionIVA.FieldName = "TasaRetencionIVA"
        Me.colTasaRetencionIVA.VisibleIndex = 40
        Me.colIdDocumento.FieldName = "IdDocumento"
        Me.colIdDocumento.VisibleIndex = 41
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Controls.Add(Me.IDDocumentoSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NumSucLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TipoMovimientoLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AreaLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AlmacenLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SplitContainerControl2)
        Me.DataLayoutControl1.Controls.Add(Me.FechaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ConceptoMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDClienteLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.EstadoRadioGroup)
        Me.DataLayoutControl1.Controls.Add(Me.Categoria2TextEdit)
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
        Me.DataLayoutControl1.Controls.Add(Me.IDProveedorSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Concepto2TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ImpresionesSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaFirma1DateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Impresiones2SpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaFirma2DateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.U_IDTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SelloTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CadenaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AñoAprobacionSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NumeroAprobacionTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SerieTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FolioTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.MetodoPagoComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FACTURASTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CertificadoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SelloSATTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.UUIDSATTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaTimbradoDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CertificadoSATTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ResultadoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SeleccionadoCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FormaPagoCombo)
        Me.DataLayoutControl1.Controls.Add(Me.NValor1TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NValor2TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.documentTypeLabel)
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForIDDocumento, Me.ItemForNumSuc, Me.ItemForTipoMovimiento, Me.ItemForArea, Me.ItemForAlmacen, Me.LayoutControlItem1, Me.ItemForFecha, Me.ItemForConcepto, Me.ItemForIDCliente, Me.ItemForEstado, Me.ItemForCategoria2, Me.ItemForFecha1, Me.ItemForFecha2, Me.ItemForFechaVencimiento, Me.ItemForNombreProveedor, Me.ItemForNombreCliente, Me.ItemForIDObra, Me.ItemForIDCatalogo1, Me.ItemForIDCatalogo2, Me.ItemForCategoria1, Me.ItemForIDPersonalizado, Me.ItemForEncadenamiento2, Me.ItemForCampo1, Me.ItemForCampo2, Me.ItemForIDMantenimiento, Me.ItemForImporteAdicional1, Me.ItemForImporteAdicional2, Me.ItemForFechaAprobado1, Me.ItemForFechaAprobado2, Me.ItemForNoContabilizado, Me.ItemForUserAprobado1, Me.ItemForUserAprobado2, Me.ItemForCreatedBy, Me.ItemForCreatedTime, Me.ItemForIDProveedor, Me.ItemForConcepto2, Me.ItemForImpresiones, Me.ItemForFechaFirma1, Me.ItemForImpresiones2, Me.ItemForFechaFirma2, Me.ItemForU_ID, Me.ItemForSello, Me.ItemForCadena, Me.ItemForAñoAprobacion, Me.ItemForNumeroAprobacion, Me.ItemForSerie, Me.ItemForFolio, Me.ItemForMetodoPago, Me.ItemForFACTURAS, Me.ItemForCertificado, Me.ItemForSelloSAT, Me.ItemForUUIDSAT, Me.ItemForFechaTimbrado, Me.ItemForCertificadoSAT, Me.ItemForResultado, Me.ItemForSeleccionado, Me.ItemForNValor1, Me.ItemForNValor2})
        Me.ItemForIDDocumento.Control = Me.IDDocumentoSpinEdit
        Me.ItemForIDDocumento.Location = New System.Drawing.Point(0, 0)
        Me.ItemForIDDocumento.Name = "ItemForIDDocumento"
        Me.ItemForIDDocumento.Text = "IDDocumento"
        Me.ItemForNumSuc.Control = Me.NumSucLookUpEdit
        Me.ItemForNumSuc.Location = New System.Drawing.Point(0, 24)
        Me.ItemForNumSuc.Name = "ItemForNumSuc"
        Me.ItemForNumSuc.Text = "NumSuc"
        Me.ItemForTipoMovimiento.Control = Me.TipoMovimientoLookUpEdit
        Me.ItemForTipoMovimiento.Location = New System.Drawing.Point(0, 48)
        Me.ItemForTipoMovimiento.Name = "ItemForTipoMovimiento"
        Me.ItemForTipoMovimiento.Text = "TipoMovimiento"
        Me.ItemForArea.Control = Me.AreaLookUpEdit
        Me.ItemForArea.Location = New System.Drawing.Point(0, 72)
        Me.ItemForArea.Name = "ItemForArea"
        Me.ItemForArea.Text = "Area"
        Me.ItemForAlmacen.Control = Me.AlmacenLookUpEdit
        Me.ItemForAlmacen.Location = New System.Drawing.Point(0, 96)
        Me.ItemForAlmacen.Name = "ItemForAlmacen"
        Me.ItemForAlmacen.Text = "Almacen"
        Me.LayoutControlItem1.Control = Me.SplitContainerControl2
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 120)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Text = "SplitContainerControl2"
        Me.ItemForFecha.Control = Me.FechaDateEdit
        Me.ItemForFecha.Location = New System.Drawing.Point(0, 144)
        Me.ItemForFecha.Name = "ItemForFecha"
        Me.ItemForFecha.Text = "Fecha"
        Me.ItemForConcepto.Control = Me.ConceptoMemoEdit
        Me.ItemForConcepto.Location = New System.Drawing.Point(0, 168)
        Me.ItemForConcepto.Name = "ItemForConcepto"
        Me.ItemForConcepto.Text = "Concepto"
        Me.ItemForIDCliente.Control = Me.IDClienteLookUpEdit
        Me.ItemForIDCliente.Location = New System.Drawing.Point(0, 192)
        Me.ItemForIDCliente.Name = "ItemForIDCliente"
        Me.ItemForIDCliente.Text = "IDCliente"
        Me.ItemForEstado.Control = Me.EstadoRadioGroup
        Me.ItemForEstado.Location = New System.Drawing.Point(0, 216)
        Me.ItemForEstado.Name = "ItemForEstado"
        Me.ItemForEstado.Text = "Estado"
        Me.ItemForCategoria2.Control = Me.Categoria2TextEdit
        Me.ItemForCategoria2.Location = New System.Drawing.Point(0, 240)
        Me.ItemForCategoria2.Name = "ItemForCategoria2"
        Me.ItemForCategoria2.Text = "Categoria2"
        Me.ItemForFecha1.Control = Me.Fecha1DateEdit
        Me.ItemForFecha1.Location = New System.Drawing.Point(0, 264)
        Me.ItemForFecha1.Name = "ItemForFecha1"
        Me.ItemForFecha1.Text = "Fecha1"
        Me.ItemForFecha2.Control = Me.Fecha2DateEdit
        Me.ItemForFecha2.Location = New System.Drawing.Point(0, 288)
        Me.ItemForFecha2.Name = "ItemForFecha2"
        Me.ItemForFecha2.Text = "Fecha2"
        Me.ItemForFechaVencimiento.Control = Me.FechaVencimientoDateEdit
        Me.ItemForFechaVencimiento.Location = New System.Drawing.Point(0, 312)
        Me.ItemForFechaVencimiento.Name = "ItemForFechaVencimiento"
        Me.ItemForFechaVencimiento.Text = "FechaVencimiento"
        Me.ItemForNombreProveedor.Control = Me.NombreProveedorTextEdit
        Me.ItemForNombreProveedor.Location = New System.Drawing.Point(0, 336)
        Me.ItemForNombreProveedor.Name = "ItemForNombreProveedor"
        Me.ItemForNombreProveedor.Text = "NombreProveedor"
        Me.ItemForNombreCliente.Control = Me.NombreClienteTextEdit
        Me.ItemForNombreCliente.Location = New System.Drawing.Point(0, 360)
        Me.ItemForNombreCliente.Name = "ItemForNombreCliente"
        Me.ItemForNombreCliente.Text = "NombreCliente"
        Me.ItemForIDObra.Control = Me.IDObraSpinEdit
        Me.ItemForIDObra.Location = New System.Drawing.Point(0, 384)
        Me.ItemForIDObra.Name = "ItemForIDObra"
        Me.ItemForIDObra.Text = "IDObra"
        Me.ItemForIDCatalogo1.Control = Me.IDCatalogo1TextEdit
        Me.ItemForIDCatalogo1.Location = New System.Drawing.Point(0, 408)
        Me.ItemForIDCatalogo1.Name = "ItemForIDCatalogo1"
        Me.ItemForIDCatalogo1.Text = "IDCatalogo1"
        Me.ItemForIDCatalogo2.Control = Me.IDCatalogo2TextEdit
        Me.ItemForIDCatalogo2.Location = New System.Drawing.Point(0, 432)
        Me.ItemForIDCatalogo2.Name = "ItemForIDCatalogo2"
        Me.ItemForIDCatalogo2.Text = "IDCatalogo2"
        Me.ItemForCategoria1.Control = Me.Categoria1ComboBoxEdit
        Me.ItemForCategoria1.Location = New System.Drawing.Point(0, 456)
        Me.ItemForCategoria1.Name = "ItemForCategoria1"
        Me.ItemForCategoria1.Text = "Categoria1"
        Me.ItemForIDPersonalizado.Control = Me.IDPersonalizadoTextEdit
        Me.ItemForIDPersonalizado.Location = New System.Drawing.Point(0, 480)
        Me.ItemForIDPersonalizado.Name = "ItemForIDPersonalizado"
        Me.ItemForIDPersonalizado.Text = "IDPersonalizado"
        Me.ItemForEncadenamiento2.Control = Me.Encadenamiento2TextEdit
        Me.ItemForEncadenamiento2.Location = New System.Drawing.Point(0, 504)
        Me.ItemForEncadenamiento2.Name = "ItemForEncadenamiento2"
        Me.ItemForEncadenamiento2.Text = "Encadenamiento2"
        Me.ItemForCampo1.Control = Me.Campo1TextEdit
        Me.ItemForCampo1.Location = New System.Drawing.Point(0, 528)
        Me.ItemForCampo1.Name = "ItemForCampo1"
        Me.ItemForCampo1.Text = "Campo1"
        Me.ItemForCampo2.Control = Me.Campo2TextEdit
        Me.ItemForCampo2.Location = New System.Drawing.Point(0, 552)
        Me.ItemForCampo2.Name = "ItemForCampo2"
        Me.ItemForCampo2.Text = "Campo2"
        Me.ItemForIDMantenimiento.Control = Me.IDMantenimientoSpinEdit
        Me.ItemForIDMantenimiento.Location = New System.Drawing.Point(0, 576)
        Me.ItemForIDMantenimiento.Name = "ItemForIDMantenimiento"
        Me.ItemForIDMantenimiento.Text = "IDMantenimiento"
        Me.ItemForImporteAdicional1.Control = Me.ImporteAdicional1SpinEdit
        Me.ItemForImporteAdicional1.Location = New System.Drawing.Point(0, 600)
        Me.ItemForImporteAdicional1.Name = "ItemForImporteAdicional1"
        Me.ItemForImporteAdicional1.Text = "ImporteAdicional1"
        Me.ItemForImporteAdicional2.Control = Me.ImporteAdicional2SpinEdit
        Me.ItemForImporteAdicional2.Location = New System.Drawing.Point(0, 624)
        Me.ItemForImporteAdicional2.Name = "ItemForImporteAdicional2"
        Me.ItemForImporteAdicional2.Text = "ImporteAdicional2"
        Me.ItemForFechaAprobado1.Control = Me.FechaAprobado1DateEdit
        Me.ItemForFechaAprobado1.Location = New System.Drawing.Point(0, 648)
        Me.ItemForFechaAprobado1.Name = "ItemForFechaAprobado1"
        Me.ItemForFechaAprobado1.Text = "FechaAprobado1"
        Me.ItemForFechaAprobado2.Control = Me.FechaAprobado2DateEdit
        Me.ItemForFechaAprobado2.Location = New System.Drawing.Point(0, 672)
        Me.ItemForFechaAprobado2.Name = "ItemForFechaAprobado2"
        Me.ItemForFechaAprobado2.Text = "FechaAprobado2"
        Me.ItemForNoContabilizado.Control = Me.NoContabilizadoCheckEdit
        Me.ItemForNoContabilizado.Location = New System.Drawing.Point(0, 696)
        Me.ItemForNoContabilizado.Name = "ItemForNoContabilizado"
        Me.ItemForNoContabilizado.Text = "NoContabilizado"
        Me.ItemForUserAprobado1.Control = Me.UserAprobado1TextEdit
        Me.ItemForUserAprobado1.Location = New System.Drawing.Point(0, 720)
        Me.ItemForUserAprobado1.Name = "ItemForUserAprobado1"
        Me.ItemForUserAprobado1.Text = "UserAprobado1"
        Me.ItemForUserAprobado2.Control = Me.UserAprobado2TextEdit
        Me.ItemForUserAprobado2.Location = New System.Drawing.Point(0, 744)
        Me.ItemForUserAprobado2.Name = "ItemForUserAprobado2"
        Me.ItemForUserAprobado2.Text = "UserAprobado2"
        Me.ItemForCreatedBy.Control = Me.CreatedByTextEdit
        Me.ItemForCreatedBy.Location = New System.Drawing.Point(0, 768)
        Me.ItemForCreatedBy.Name = "ItemForCreatedBy"
        Me.ItemForCreatedBy.Text = "CreatedBy"
        Me.ItemForCreatedTime.Control = Me.CreatedTimeDateEdit
        Me.ItemForCreatedTime.Location = New System.Drawing.Point(0, 792)
        Me.ItemForCreatedTime.Name = "ItemForCreatedTime"
        Me.ItemForCreatedTime.Text = "CreatedTime"
        Me.ItemForIDProveedor.Control = Me.IDProveedorSpinEdit
        Me.ItemForIDProveedor.Location = New System.Drawing.Point(0, 816)
        Me.ItemForIDProveedor.Name = "ItemForIDProveedor"
        Me.ItemForIDProveedor.Text = "IDProveedor"
        Me.ItemForConcepto2.Control = Me.Concepto2TextEdit
        Me.ItemForConcepto2.Location = New System.Drawing.Point(0, 840)
        Me.ItemForConcepto2.Name = "ItemForConcepto2"
        Me.ItemForConcepto2.Text = "Concepto2"
        Me.ItemForImpresiones.Control = Me.ImpresionesSpinEdit
        Me.ItemForImpresiones.Location = New System.Drawing.Point(0, 864)
        Me.ItemForImpresiones.Name = "ItemForImpresiones"
        Me.ItemForImpresiones.Text = "Impresiones"
        Me.ItemForFechaFirma1.Control = Me.FechaFirma1DateEdit
        Me.ItemForFechaFirma1.Location = New System.Drawing.Point(0, 888)
        Me.ItemForFechaFirma1.Name = "ItemForFechaFirma1"
        Me.ItemForFechaFirma1.Text = "FechaFirma1"
        Me.ItemForImpresiones2.Control = Me.Impresiones2SpinEdit
        Me.ItemForImpresiones2.Location = New System.Drawing.Point(0, 912)
        Me.ItemForImpresiones2.Name = "ItemForImpresiones2"
        Me.ItemForImpresiones2.Text = "Impresiones2"
        Me.ItemForFechaFirma2.Control = Me.FechaFirma2DateEdit
        Me.ItemForFechaFirma2.Location = New System.Drawing.Point(0, 936)
        Me.ItemForFechaFirma2.Name = "ItemForFechaFirma2"
        Me.ItemForFechaFirma2.Text = "FechaFirma2"
        Me.ItemForU_ID.Control = Me.U_IDTextEdit
        Me.ItemForU_ID.Location = New System.Drawing.Point(0, 960)
        Me.ItemForU_ID.Name = "ItemForU_ID"
        Me.ItemForU_ID.Text = "U_ID"
        Me.ItemForSello.Control = Me.SelloTextEdit
        Me.ItemForSello.Location = New System.Drawing.Point(0, 984)
        Me.ItemForSello.Name = "ItemForSello"
        Me.ItemForSello.Text = "Sello"
        Me.ItemForCadena.Control = Me.CadenaTextEdit
        Me.ItemForCadena.Location = New System.Drawing.Point(0, 1008)
        Me.ItemForCadena.Name = "ItemForCadena"
        Me.ItemForCadena.Text = "Cadena"
        Me.ItemForAñoAprobacion.Control = Me.AñoAprobacionSpinEdit
        Me.ItemForAñoAprobacion.Location = New System.Drawing.Point(0, 1032)
        Me.ItemForAñoAprobacion.Name = "ItemForAñoAprobacion"
        Me.ItemForAñoAprobacion.Text = "AñoAprobacion"
        Me.ItemForNumeroAprobacion.Control = Me.NumeroAprobacionTextEdit
        Me.ItemForNumeroAprobacion.Location = New System.Drawing.Point(0, 1056)
        Me.ItemForNumeroAprobacion.Name = "ItemForNumeroAprobacion"
        Me.ItemForNumeroAprobacion.Text = "NumeroAprobacion"
        Me.ItemForSerie.Control = Me.SerieTextEdit
        Me.ItemForSerie.Location = New System.Drawing.Point(0, 1080)
        Me.ItemForSerie.Name = "ItemForSerie"
        Me.ItemForSerie.Text = "Serie"
        Me.ItemForFolio.Control = Me.FolioTextEdit
        Me.ItemForFolio.Location = New System.Drawing.Point(0, 1104)
        Me.ItemForFolio.Name = "ItemForFolio"
        Me.ItemForFolio.Text = "Folio"
        Me.ItemForMetodoPago.Control = Me.MetodoPagoComboBoxEdit
        Me.ItemForMetodoPago.Location = New System.Drawing.Point(0, 1128)
        Me.ItemForMetodoPago.Name = "ItemForMetodoPago"
        Me.ItemForMetodoPago.Text = "MetodoPago"
        Me.ItemForFACTURAS.Control = Me.FACTURASTextEdit
        Me.ItemForFACTURAS.Location = New System.Drawing.Point(0, 1152)
        Me.ItemForFACTURAS.Name = "ItemForFACTURAS"
        Me.ItemForFACTURAS.Text = "FACTURAS"
        Me.ItemForCertificado.Control = Me.CertificadoTextEdit
        Me.ItemForCertificado.Location = New System.Drawing.Point(0, 1176)
        Me.ItemForCertificado.Name = "ItemForCertificado"
        Me.ItemForCertificado.Text = "Certificado"
        Me.ItemForSelloSAT.Control = Me.SelloSATTextEdit
        Me.ItemForSelloSAT.Location = New System.Drawing.Point(0, 1200)
        Me.ItemForSelloSAT.Name = "ItemForSelloSAT"
        Me.ItemForSelloSAT.Text = "SelloSAT"
        Me.ItemForUUIDSAT.Control = Me.UUIDSATTextEdit
        Me.ItemForUUIDSAT.Location = New System.Drawing.Point(0, 1224)
        Me.ItemForUUIDSAT.Name = "ItemForUUIDSAT"
        Me.ItemForUUIDSAT.Text = "UUIDSAT"
        Me.ItemForFechaTimbrado.Control = Me.FechaTimbradoDateEdit
        Me.ItemForFechaTimbrado.Location = New System.Drawing.Point(0, 1248)
        Me.ItemForFechaTimbrado.Name = "ItemForFechaTimbrado"
        Me.ItemForFechaTimbrado.Text = "FechaTimbrado"
        Me.ItemForCertificadoSAT.Control = Me.CertificadoSATTextEdit
        Me.ItemForCertificadoSAT.Location = New System.Drawing.Point(0, 1272)
        Me.ItemForCertificadoSAT.Name = "ItemForCertificadoSAT"
        Me.ItemForCertificadoSAT.Text = "CertificadoSAT"
        Me.ItemForResultado.Control = Me.ResultadoTextEdit
        Me.ItemForResultado.Location = New System.Drawing.Point(0, 1296)
        Me.ItemForResultado.Name = "ItemForResultado"
        Me.ItemForResultado.Text = "Resultado"
        Me.ItemForSeleccionado.Control = Me.SeleccionadoCheckEdit
        Me.ItemForSeleccionado.Location = New System.Drawing.Point(0, 1320)
        Me.ItemForSeleccionado.Name = "ItemForSeleccionado"
        Me.ItemForSeleccionado.Text = "Seleccionado"
        Me.ItemForNValor1.Control = Me.NValor1TextEdit
        Me.ItemForNValor1.Location = New System.Drawing.Point(0, 1344)
        Me.ItemForNValor1.Name = "ItemForNValor1"
        Me.ItemForNValor1.Text = "NValor1"
        Me.ItemForNValor2.Control = Me.NValor2TextEdit
        Me.ItemForNValor2.Location = New System.Drawing.Point(0, 1368)
        Me.ItemForNValor2.Name = "ItemForNValor2"
        Me.ItemForNValor2.Text = "NValor2"
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataLayoutControl1.Height = 200
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        Me.IDDocumentoSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "IDDocumento", True))
        Me.NumSucLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "NumSuc", True))
        Me.TipoMovimientoLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "TipoMovimiento", True))
        Me.AreaLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "Area", True))
        Me.AlmacenLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "Almacen", True))
        Me.FechaDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DetalleComprasBindingSource, "Fecha", True))
        Me.IDClienteLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "IDCliente", True))
        Me.EstadoRadioGroup.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DetalleComprasBindingSource, "Estado", True))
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
        Me.IDProveedorSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "IDProveedor", True))
        Me.ImpresionesSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "Impresiones", True))
        Me.FechaFirma1DateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "FechaFirma1", True))
        Me.Impresiones2SpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "Impresiones2", True))
        Me.FechaFirma2DateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "FechaFirma2", True))
        Me.U_IDTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "U_ID", True))
        Me.SelloTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "Sello", True))
        Me.CadenaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "Cadena", True))
        Me.AñoAprobacionSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "AñoAprobacion", True))
        Me.NumeroAprobacionTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "NumeroAprobacion", True))
        Me.SerieTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "Serie", True))
        Me.FolioTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "Folio", True))
        Me.MetodoPagoComboBoxEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "MetodoPago", True))
        Me.FACTURASTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "FACTURAS", True))
        Me.CertificadoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "Certificado", True))
        Me.SelloSATTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "SelloSAT", True))
        Me.UUIDSATTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "UUIDSAT", True))
        Me.FechaTimbradoDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "FechaTimbrado", True))
        Me.CertificadoSATTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "CertificadoSAT", True))
        Me.ResultadoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "Resultado", True))
        Me.SeleccionadoCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosBindingSource, "Seleccionado", True))
        Me.NValor1TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DetalleComprasBindingSource, "NValor1", True))
        Me.NValor2TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DetalleComprasBindingSource, "NValor2", True))
        Me.IDDocumentoSpinEdit.Name = "IDDocumentoSpinEdit"
        Me.NumSucLookUpEdit.Name = "NumSucLookUpEdit"
        Me.TipoMovimientoLookUpEdit.Name = "TipoMovimientoLookUpEdit"
        Me.AreaLookUpEdit.Name = "AreaLookUpEdit"
        Me.AlmacenLookUpEdit.Name = "AlmacenLookUpEdit"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.GridControl2)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.SplitContainerControl1)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        Me.FechaDateEdit.Name = "FechaDateEdit"
        Me.ConceptoMemoEdit.Name = "ConceptoMemoEdit"
        Me.IDClienteLookUpEdit.Name = "IDClienteLookUpEdit"
        Me.EstadoRadioGroup.Name = "EstadoRadioGroup"
        Me.Categoria2TextEdit.Name = "Categoria2TextEdit"
        Me.Fecha1DateEdit.Name = "Fecha1DateEdit"
        Me.Fecha2DateEdit.Name = "Fecha2DateEdit"
        Me.FechaVencimientoDateEdit.Name = "FechaVencimientoDateEdit"
        Me.NombreProveedorTextEdit.Name = "NombreProveedorTextEdit"
        Me.NombreClienteTextEdit.Name = "NombreClienteTextEdit"
        Me.IDObraSpinEdit.Name = "IDObraSpinEdit"
        Me.IDCatalogo1TextEdit.Name = "IDCatalogo1TextEdit"
        Me.IDCatalogo2TextEdit.Name = "IDCatalogo2TextEdit"
        Me.Categoria1ComboBoxEdit.Name = "Categoria1ComboBoxEdit"
        Me.IDPersonalizadoTextEdit.Name = "IDPersonalizadoTextEdit"
        Me.Encadenamiento2TextEdit.Name = "Encadenamiento2TextEdit"
        Me.Campo1TextEdit.Name = "Campo1TextEdit"
        Me.Campo2TextEdit.Name = "Campo2TextEdit"
        Me.IDMantenimientoSpinEdit.Name = "IDMantenimientoSpinEdit"
        Me.ImporteAdicional1SpinEdit.Name = "ImporteAdicional1SpinEdit"
        Me.ImporteAdicional2SpinEdit.Name = "ImporteAdicional2SpinEdit"
        Me.FechaAprobado1DateEdit.Name = "FechaAprobado1DateEdit"
        Me.FechaAprobado2DateEdit.Name = "FechaAprobado2DateEdit"
        Me.NoContabilizadoCheckEdit.Name = "NoContabilizadoCheckEdit"
        Me.NoContabilizadoCheckEdit.Text = "NoContabilizadoCheckEdit"
        Me.UserAprobado1TextEdit.Name = "UserAprobado1TextEdit"
        Me.UserAprobado2TextEdit.Name = "UserAprobado2TextEdit"
        Me.CreatedByTextEdit.Name = "CreatedByTextEdit"
        Me.CreatedTimeDateEdit.Name = "CreatedTimeDateEdit"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.StandaloneBarDockControl1)
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.IDProveedorSpinEdit.Name = "IDProveedorSpinEdit"
        Me.Concepto2TextEdit.Name = "Concepto2TextEdit"
        Me.ImpresionesSpinEdit.Name = "ImpresionesSpinEdit"
        Me.FechaFirma1DateEdit.Name = "FechaFirma1DateEdit"
        Me.Impresiones2SpinEdit.Name = "Impresiones2SpinEdit"
        Me.FechaFirma2DateEdit.Name = "FechaFirma2DateEdit"
        Me.U_IDTextEdit.Name = "U_IDTextEdit"
        Me.SelloTextEdit.Name = "SelloTextEdit"
        Me.CadenaTextEdit.Name = "CadenaTextEdit"
        Me.AñoAprobacionSpinEdit.Name = "AñoAprobacionSpinEdit"
        Me.NumeroAprobacionTextEdit.Name = "NumeroAprobacionTextEdit"
        Me.SerieTextEdit.Name = "SerieTextEdit"
        Me.FolioTextEdit.Name = "FolioTextEdit"
        Me.MetodoPagoComboBoxEdit.Name = "MetodoPagoComboBoxEdit"
        Me.FACTURASTextEdit.Name = "FACTURASTextEdit"
        Me.CertificadoTextEdit.Name = "CertificadoTextEdit"
        Me.SelloSATTextEdit.Name = "SelloSATTextEdit"
        Me.UUIDSATTextEdit.Name = "UUIDSATTextEdit"
        Me.FechaTimbradoDateEdit.Name = "FechaTimbradoDateEdit"
        Me.CertificadoSATTextEdit.Name = "CertificadoSATTextEdit"
        Me.ResultadoTextEdit.Name = "ResultadoTextEdit"
        Me.SeleccionadoCheckEdit.Name = "SeleccionadoCheckEdit"
        Me.SeleccionadoCheckEdit.Text = "SeleccionadoCheckEdit"
        Me.FormaPagoCombo.Name = "FormaPagoCombo"
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NValor1TextEdit.Name = "NValor1TextEdit"
        Me.NValor2TextEdit.Name = "NValor2TextEdit"
        Me.documentTypeLabel.Name = "documentTypeLabel"
        Me.documentTypeLabel.Text = "documentTypeLabel"
        '
        'CatalogMaintenanceForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.DataLayoutControl1)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Ribbon = Me.RibbonControl1
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Name = "CatalogMaintenanceForm"
        Me.Text = "CatalogMaintenanceForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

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
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents InfoAdicionalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDCampo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ProveedoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SucursalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TiposMovimientoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AreasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AlmacenesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatusA As DevExpress.XtraBars.BarEditItem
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
    Friend WithEvents Fecha1DateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Fecha2DateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaVencimientoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents NombreProveedorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NombreClienteTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDObraSpinEdit As DevExpress.XtraEditors.SpinEdit
End Class
End Namespace
