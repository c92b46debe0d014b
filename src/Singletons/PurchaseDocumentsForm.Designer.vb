Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PurchaseDocumentsForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Descartar invalidaciones de formulario generadas por el Diseñador de Windows Forms
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer


    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.SYSAVIA = New ElraDor.MbDataSet()
        Me.DocumentosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colIDDocumento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoMovimiento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumSuc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDPersonalizado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDCliente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colConcepto1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCategoria1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colArea = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAlmacen = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colUserAprobado2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCategoria2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ImporteCol = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ImporteComprobadoCol = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPagado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaAprobado1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colUserAprobado1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRelacionadoCon = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.DetalleOCPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DesdeEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.HastaEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.colFechaVencimiento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDiaVencidos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel4 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel4_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.colSaldo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.DetalleOrdenesComprasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colIDDocumento1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreCliente1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTasaIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTIEPS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoCambio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDiasVencimiento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHasIncidencia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colProcesoActual = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstadoOrden1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstatusFactura1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstatusRecepcion1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDiferenciaCantidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCantidadRecepcionada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioCosto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioFactura = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDiferenciaPrecio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescuento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteCostoTotal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMoneda = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstadoRecepcion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPorcFactura1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPorcRecepcionado1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPorcCumplimiento1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colConceptoAdic = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colObservaciones = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstado1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDSubasta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDGrupo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.colEstadoCuenta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.StatusA = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.GridBand13 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn25 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImpuesto1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImpuesto2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImpuesto3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLote = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLoteExistencia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLoteRef = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumeroParte = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumeroSerie = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colU_ID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteCosto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteCostoIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioCostoDescuentoSimple = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioCostoIVASimple = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioCostoSimple = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioCostoTotalSimple = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMerma = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClass2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn24 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaCaducidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.PaquetesBand = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colPaqPaquetes = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPaqUnidadesPack = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPaqCostoPack = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPaqDescuentoPack = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand15 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colCantidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFactor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand16 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colPorcDescuento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand17 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colImporteCostoConDescuento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand18 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIDProductoActivoFijo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand19 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIDObra = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand20 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colClass1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn23 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand21 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand22 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colNoDeducible = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRetencionISR = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRetencionIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIEPS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTasaIEPS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPromo_Comision = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPromo_Descuento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPromo_Precio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreTipoProd = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDRef = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colConfirmadoPor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteAutorizado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.colFacturas = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colOrdenesCompra = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand12 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand9 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand10 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand23 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colTotalFactura = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTotalDiferencias = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTotalPagar = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTotalDiferenciasCuentaPorPagar = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand11 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand14 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colFactura = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDDocumentoRecepcion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteRelacionado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colTotalDiferencias2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.DesdeEdit, Me.HastaEdit, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.StatusA, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.Pages.Add(Me.RibbonPage2)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup4)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup5)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPage2.Text = "RibbonPage2"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.DesdeEdit)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.HastaEdit)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem5)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem6)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem7)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem8)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem9)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem10)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem11)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem12)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem14)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem15)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem16)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        Me.DesdeEdit.Caption = "DesdeEdit"
        Me.DesdeEdit.Edit = Me.RepositoryItemDateEdit1
        Me.HastaEdit.Caption = "HastaEdit"
        Me.HastaEdit.Edit = Me.RepositoryItemDateEdit2
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.StatusA.Caption = "StatusA"
        Me.StatusA.Edit = Me.RepositoryItemProgressBar1
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        Me.BarButtonItem14.Caption = "BarButtonItem14"
        Me.BarButtonItem15.Caption = "BarButtonItem15"
        Me.BarButtonItem16.Caption = "BarButtonItem16"
        Me.RibbonStatusBar.ItemLinks.Add(Me.StatusA)
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.Add(Me.Bar1)
        Me.DockManager1.Form = Me
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.DocumentosBindingSource.DataMember = "Documentos"
        Me.DocumentosBindingSource.DataSource = Me.SYSAVIA
        Me.DetalleOrdenesComprasBindingSource.DataSource = Me.SYSAVIA
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.DocumentosBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemLookUpEdit4)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemDateEdit1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemDateEdit2)
        '
        'GridControl2
        '
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.Add(Me.GridView2)
        Me.GridView2.GridControl = Me.GridControl2
        '
        'GridControl3
        '
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.ViewCollection.Add(Me.GridView3)
        Me.GridView3.GridControl = Me.GridControl3
        Me.RibbonControl.RepositoryItems.Add(Me.RepositoryItemProgressBar1)
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDDocumento, Me.colTipoMovimiento, Me.colFecha, Me.colNumSuc, Me.colIDPersonalizado, Me.colIDCliente, Me.colConcepto1, Me.colCategoria1, Me.colArea, Me.colAlmacen, Me.GridColumn3, Me.BandedGridColumn2, Me.BandedGridColumn5, Me.colNValor2, Me.colEstado, Me.colCampo1, Me.colCampo2, Me.colNValor1, Me.colUserAprobado2, Me.colCategoria2, Me.ImporteCol, Me.ImporteComprobadoCol, Me.colPagado, Me.colFechaAprobado1, Me.colUserAprobado1, Me.colRelacionadoCon, Me.BandedGridColumn1, Me.BandedGridColumn4, Me.colFechaVencimiento, Me.colDiaVencidos, Me.colSaldo})
        Me.colIDDocumento.FieldName = "IDDocumento"
        Me.colIDDocumento.Visible = True
        Me.colTipoMovimiento.FieldName = "TipoMovimiento"
        Me.colTipoMovimiento.Visible = True
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Visible = True
        Me.colNumSuc.FieldName = "NumSuc"
        Me.colNumSuc.Visible = True
        Me.colIDPersonalizado.FieldName = "IDPersonalizado"
        Me.colIDPersonalizado.Visible = True
        Me.colIDCliente.FieldName = "IDCliente"
        Me.colIDCliente.Visible = True
        Me.colConcepto1.FieldName = "Concepto1"
        Me.colConcepto1.Visible = True
        Me.colCategoria1.FieldName = "Categoria1"
        Me.colCategoria1.Visible = True
        Me.colArea.FieldName = "Area"
        Me.colArea.Visible = True
        Me.colAlmacen.FieldName = "Almacen"
        Me.colAlmacen.Visible = True
        Me.GridColumn3.Caption = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.BandedGridColumn2.Caption = "BandedGridColumn2"
        Me.BandedGridColumn2.Visible = True
        Me.BandedGridColumn5.Caption = "BandedGridColumn5"
        Me.BandedGridColumn5.Visible = True
        Me.colNValor2.FieldName = "NValor2"
        Me.colNValor2.Visible = True
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.Visible = True
        Me.colCampo1.FieldName = "Campo1"
        Me.colCampo1.Visible = True
        Me.colCampo2.FieldName = "Campo2"
        Me.colCampo2.Visible = True
        Me.colNValor1.FieldName = "NValor1"
        Me.colNValor1.Visible = True
        Me.colUserAprobado2.FieldName = "UserAprobado2"
        Me.colUserAprobado2.Visible = True
        Me.colCategoria2.FieldName = "Categoria2"
        Me.colCategoria2.Visible = True
        Me.ImporteCol.Caption = "ImporteCol"
        Me.ImporteCol.Visible = True
        Me.ImporteComprobadoCol.Caption = "ImporteComprobadoCol"
        Me.ImporteComprobadoCol.Visible = True
        Me.colPagado.FieldName = "Pagado"
        Me.colPagado.Visible = True
        Me.colFechaAprobado1.FieldName = "FechaAprobado1"
        Me.colFechaAprobado1.Visible = True
        Me.colUserAprobado1.FieldName = "UserAprobado1"
        Me.colUserAprobado1.Visible = True
        Me.colRelacionadoCon.FieldName = "RelacionadoCon"
        Me.colRelacionadoCon.Visible = True
        Me.BandedGridColumn1.Caption = "BandedGridColumn1"
        Me.BandedGridColumn1.Visible = True
        Me.BandedGridColumn4.Caption = "BandedGridColumn4"
        Me.BandedGridColumn4.Visible = True
        Me.colFechaVencimiento.FieldName = "FechaVencimiento"
        Me.colFechaVencimiento.Visible = True
        Me.colDiaVencidos.FieldName = "DiaVencidos"
        Me.colDiaVencidos.Visible = True
        Me.colSaldo.FieldName = "Saldo"
        Me.colSaldo.Visible = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDDocumento1, Me.colID, Me.colIDProducto, Me.colNombreProducto, Me.colNombreCliente1, Me.colTasaIVA, Me.colTIEPS, Me.colTipoCambio, Me.BandedGridColumn3, Me.colDiasVencimiento, Me.colHasIncidencia, Me.colProcesoActual, Me.colEstadoOrden1, Me.colEstatusFactura1, Me.colEstatusRecepcion1, Me.BandedGridColumn6, Me.BandedGridColumn7, Me.colDiferenciaCantidad, Me.colCantidadRecepcionada, Me.colPrecioCosto, Me.colPrecioFactura, Me.colDiferenciaPrecio, Me.colDescuento, Me.colImporteCostoTotal, Me.colMoneda, Me.colEstadoRecepcion, Me.colPorcFactura1, Me.colPorcRecepcionado1, Me.colPorcCumplimiento1, Me.colConceptoAdic, Me.colObservaciones, Me.colEstado1, Me.colIDSubasta, Me.colIDGrupo, Me.colEstadoCuenta})
        Me.colIDDocumento1.FieldName = "IDDocumento"
        Me.colIDDocumento1.Visible = True
        Me.colID.FieldName = "ID"
        Me.colID.Visible = True
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.Visible = True
        Me.colNombreProducto.FieldName = "NombreProducto"
        Me.colNombreProducto.Visible = True
        Me.colNombreCliente1.FieldName = "NombreCliente1"
        Me.colNombreCliente1.Visible = True
        Me.colTasaIVA.FieldName = "TasaIVA"
        Me.colTasaIVA.Visible = True
        Me.colTIEPS.FieldName = "TIEPS"
        Me.colTIEPS.Visible = True
        Me.colTipoCambio.FieldName = "TipoCambio"
        Me.colTipoCambio.Visible = True
        Me.BandedGridColumn3.Caption = "BandedGridColumn3"
        Me.BandedGridColumn3.Visible = True
        Me.colDiasVencimiento.FieldName = "DiasVencimiento"
        Me.colDiasVencimiento.Visible = True
        Me.colHasIncidencia.FieldName = "HasIncidencia"
        Me.colHasIncidencia.Visible = True
        Me.colProcesoActual.FieldName = "ProcesoActual"
        Me.colProcesoActual.Visible = True
        Me.colEstadoOrden1.FieldName = "EstadoOrden1"
        Me.colEstadoOrden1.Visible = True
        Me.colEstatusFactura1.FieldName = "EstatusFactura1"
        Me.colEstatusFactura1.Visible = True
        Me.colEstatusRecepcion1.FieldName = "EstatusRecepcion1"
        Me.colEstatusRecepcion1.Visible = True
        Me.BandedGridColumn6.Caption = "BandedGridColumn6"
        Me.BandedGridColumn6.Visible = True
        Me.BandedGridColumn7.Caption = "BandedGridColumn7"
        Me.BandedGridColumn7.Visible = True
        Me.colDiferenciaCantidad.FieldName = "DiferenciaCantidad"
        Me.colDiferenciaCantidad.Visible = True
        Me.colCantidadRecepcionada.FieldName = "CantidadRecepcionada"
        Me.colCantidadRecepcionada.Visible = True
        Me.colPrecioCosto.FieldName = "PrecioCosto"
        Me.colPrecioCosto.Visible = True
        Me.colPrecioFactura.FieldName = "PrecioFactura"
        Me.colPrecioFactura.Visible = True
        Me.colDiferenciaPrecio.FieldName = "DiferenciaPrecio"
        Me.colDiferenciaPrecio.Visible = True
        Me.colDescuento.FieldName = "Descuento"
        Me.colDescuento.Visible = True
        Me.colImporteCostoTotal.FieldName = "ImporteCostoTotal"
        Me.colImporteCostoTotal.Visible = True
        Me.colMoneda.FieldName = "Moneda"
        Me.colMoneda.Visible = True
        Me.colEstadoRecepcion.FieldName = "EstadoRecepcion"
        Me.colEstadoRecepcion.Visible = True
        Me.colPorcFactura1.FieldName = "PorcFactura1"
        Me.colPorcFactura1.Visible = True
        Me.colPorcRecepcionado1.FieldName = "PorcRecepcionado1"
        Me.colPorcRecepcionado1.Visible = True
        Me.colPorcCumplimiento1.FieldName = "PorcCumplimiento1"
        Me.colPorcCumplimiento1.Visible = True
        Me.colConceptoAdic.FieldName = "ConceptoAdic"
        Me.colConceptoAdic.Visible = True
        Me.colObservaciones.FieldName = "Observaciones"
        Me.colObservaciones.Visible = True
        Me.colEstado1.FieldName = "Estado"
        Me.colEstado1.Visible = True
        Me.colIDSubasta.FieldName = "IDSubasta"
        Me.colIDSubasta.Visible = True
        Me.colIDGrupo.FieldName = "IDGrupo"
        Me.colIDGrupo.Visible = True
        Me.colEstadoCuenta.FieldName = "EstadoCuenta"
        Me.colEstadoCuenta.Visible = True
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.BandedGridColumn25, Me.BandedGridColumn8, Me.GridColumn1, Me.BandedGridColumn9, Me.BandedGridColumn14, Me.colImpuesto1, Me.colImpuesto2, Me.colImpuesto3, Me.colLote, Me.colLoteExistencia, Me.colLoteRef, Me.colNumeroParte, Me.colNumeroSerie, Me.BandedGridColumn17, Me.BandedGridColumn18, Me.colU_ID, Me.BandedGridColumn19, Me.BandedGridColumn20, Me.BandedGridColumn21, Me.colImporteCosto, Me.colImporteCostoIVA, Me.colPrecioCostoDescuentoSimple, Me.colPrecioCostoIVASimple, Me.colPrecioCostoSimple, Me.colPrecioCostoTotalSimple, Me.BandedGridColumn22, Me.colMerma, Me.colClass2, Me.BandedGridColumn24, Me.GridColumn2, Me.colFechaCaducidad, Me.colPaqPaquetes, Me.colPaqUnidadesPack, Me.colPaqCostoPack, Me.colPaqDescuentoPack, Me.colCantidad, Me.colPrecio, Me.colFactor, Me.BandedGridColumn10, Me.colPorcDescuento, Me.BandedGridColumn12, Me.colImporteCostoConDescuento, Me.BandedGridColumn11, Me.colIVA, Me.BandedGridColumn13, Me.colIDProductoActivoFijo, Me.colIDObra, Me.colClass1, Me.BandedGridColumn23, Me.BandedGridColumn15, Me.BandedGridColumn16, Me.colNoDeducible, Me.colRetencionISR, Me.colRetencionIVA, Me.colIEPS, Me.colTasaIEPS, Me.colPromo_Comision, Me.colPromo_Descuento, Me.colPromo_Precio, Me.colNombreTipoProd, Me.colIDRef, Me.colConfirmadoPor, Me.colImporteAutorizado, Me.colFacturas, Me.colOrdenesCompra, Me.colTotalFactura, Me.colTotalDiferencias, Me.colTotalPagar, Me.colTotalDiferenciasCuentaPorPagar, Me.colFactura, Me.colIDDocumentoRecepcion, Me.colImporteRelacionado, Me.colTotalDiferencias2})
        Me.BandedGridColumn25.Caption = "BandedGridColumn25"
        Me.BandedGridColumn25.Visible = True
        Me.BandedGridColumn8.Caption = "BandedGridColumn8"
        Me.BandedGridColumn8.Visible = True
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.BandedGridColumn9.Caption = "BandedGridColumn9"
        Me.BandedGridColumn9.Visible = True
        Me.BandedGridColumn14.Caption = "BandedGridColumn14"
        Me.BandedGridColumn14.Visible = True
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
        Me.BandedGridColumn17.Caption = "BandedGridColumn17"
        Me.BandedGridColumn17.Visible = True
        Me.BandedGridColumn18.Caption = "BandedGridColumn18"
        Me.BandedGridColumn18.Visible = True
        Me.colU_ID.FieldName = "U_ID"
        Me.colU_ID.Visible = True
        Me.BandedGridColumn19.Caption = "BandedGridColumn19"
        Me.BandedGridColumn19.Visible = True
        Me.BandedGridColumn20.Caption = "BandedGridColumn20"
        Me.BandedGridColumn20.Visible = True
        Me.BandedGridColumn21.Caption = "BandedGridColumn21"
        Me.BandedGridColumn21.Visible = True
        Me.colImporteCosto.FieldName = "ImporteCosto"
        Me.colImporteCosto.Visible = True
        Me.colImporteCostoIVA.FieldName = "ImporteCostoIVA"
        Me.colImporteCostoIVA.Visible = True
        Me.colPrecioCostoDescuentoSimple.FieldName = "PrecioCostoDescuentoSimple"
        Me.colPrecioCostoDescuentoSimple.Visible = True
        Me.colPrecioCostoIVASimple.FieldName = "PrecioCostoIVASimple"
        Me.colPrecioCostoIVASimple.Visible = True
        Me.colPrecioCostoSimple.FieldName = "PrecioCostoSimple"
        Me.colPrecioCostoSimple.Visible = True
        Me.colPrecioCostoTotalSimple.FieldName = "PrecioCostoTotalSimple"
        Me.colPrecioCostoTotalSimple.Visible = True
        Me.BandedGridColumn22.Caption = "BandedGridColumn22"
        Me.BandedGridColumn22.Visible = True
        Me.colMerma.FieldName = "Merma"
        Me.colMerma.Visible = True
        Me.colClass2.FieldName = "Class2"
        Me.colClass2.Visible = True
        Me.BandedGridColumn24.Caption = "BandedGridColumn24"
        Me.BandedGridColumn24.Visible = True
        Me.GridColumn2.Caption = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.colFechaCaducidad.FieldName = "FechaCaducidad"
        Me.colFechaCaducidad.Visible = True
        Me.colPaqPaquetes.FieldName = "PaqPaquetes"
        Me.colPaqPaquetes.Visible = True
        Me.colPaqUnidadesPack.FieldName = "PaqUnidadesPack"
        Me.colPaqUnidadesPack.Visible = True
        Me.colPaqCostoPack.FieldName = "PaqCostoPack"
        Me.colPaqCostoPack.Visible = True
        Me.colPaqDescuentoPack.FieldName = "PaqDescuentoPack"
        Me.colPaqDescuentoPack.Visible = True
        Me.colCantidad.FieldName = "Cantidad"
        Me.colCantidad.Visible = True
        Me.colPrecio.FieldName = "Precio"
        Me.colPrecio.Visible = True
        Me.colFactor.FieldName = "Factor"
        Me.colFactor.Visible = True
        Me.BandedGridColumn10.Caption = "BandedGridColumn10"
        Me.BandedGridColumn10.Visible = True
        Me.colPorcDescuento.FieldName = "PorcDescuento"
        Me.colPorcDescuento.Visible = True
        Me.BandedGridColumn12.Caption = "BandedGridColumn12"
        Me.BandedGridColumn12.Visible = True
        Me.colImporteCostoConDescuento.FieldName = "ImporteCostoConDescuento"
        Me.colImporteCostoConDescuento.Visible = True
        Me.BandedGridColumn11.Caption = "BandedGridColumn11"
        Me.BandedGridColumn11.Visible = True
        Me.colIVA.FieldName = "IVA"
        Me.colIVA.Visible = True
        Me.BandedGridColumn13.Caption = "BandedGridColumn13"
        Me.BandedGridColumn13.Visible = True
        Me.colIDProductoActivoFijo.FieldName = "IDProductoActivoFijo"
        Me.colIDProductoActivoFijo.Visible = True
        Me.colIDObra.FieldName = "IDObra"
        Me.colIDObra.Visible = True
        Me.colClass1.FieldName = "Class1"
        Me.colClass1.Visible = True
        Me.BandedGridColumn23.Caption = "BandedGridColumn23"
        Me.BandedGridColumn23.Visible = True
        Me.BandedGridColumn15.Caption = "BandedGridColumn15"
        Me.BandedGridColumn15.Visible = True
        Me.BandedGridColumn16.Caption = "BandedGridColumn16"
        Me.BandedGridColumn16.Visible = True
        Me.colNoDeducible.FieldName = "NoDeducible"
        Me.colNoDeducible.Visible = True
        Me.colRetencionISR.FieldName = "RetencionISR"
        Me.colRetencionISR.Visible = True
        Me.colRetencionIVA.FieldName = "RetencionIVA"
        Me.colRetencionIVA.Visible = True
        Me.colIEPS.FieldName = "IEPS"
        Me.colIEPS.Visible = True
        Me.colTasaIEPS.FieldName = "TasaIEPS"
        Me.colTasaIEPS.Visible = True
        Me.colPromo_Comision.FieldName = "Promo_Comision"
        Me.colPromo_Comision.Visible = True
        Me.colPromo_Descuento.FieldName = "Promo_Descuento"
        Me.colPromo_Descuento.Visible = True
        Me.colPromo_Precio.FieldName = "Promo_Precio"
        Me.colPromo_Precio.Visible = True
        Me.colNombreTipoProd.FieldName = "NombreTipoProd"
        Me.colNombreTipoProd.Visible = True
        Me.colIDRef.FieldName = "IDRef"
        Me.colIDRef.Visible = True
        Me.colConfirmadoPor.FieldName = "ConfirmadoPor"
        Me.colConfirmadoPor.Visible = True
        Me.colImporteAutorizado.FieldName = "ImporteAutorizado"
        Me.colImporteAutorizado.Visible = True
        Me.colFacturas.FieldName = "Facturas"
        Me.colFacturas.Visible = True
        Me.colOrdenesCompra.FieldName = "OrdenesCompra"
        Me.colOrdenesCompra.Visible = True
        Me.colTotalFactura.FieldName = "TotalFactura"
        Me.colTotalFactura.Visible = True
        Me.colTotalDiferencias.FieldName = "TotalDiferencias"
        Me.colTotalDiferencias.Visible = True
        Me.colTotalPagar.FieldName = "TotalPagar"
        Me.colTotalPagar.Visible = True
        Me.colTotalDiferenciasCuentaPorPagar.FieldName = "TotalDiferenciasCuentaPorPagar"
        Me.colTotalDiferenciasCuentaPorPagar.Visible = True
        Me.colFactura.FieldName = "Factura"
        Me.colFactura.Visible = True
        Me.colIDDocumentoRecepcion.FieldName = "IDDocumentoRecepcion"
        Me.colIDDocumentoRecepcion.Visible = True
        Me.colImporteRelacionado.FieldName = "ImporteRelacionado"
        Me.colImporteRelacionado.Visible = True
        Me.colTotalDiferencias2.FieldName = "TotalDiferencias"
        Me.colTotalDiferencias2.Visible = True
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetalleOCPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.DetalleOCPanel.Width = 300
        Me.DetalleOCPanel.Text = "DetalleOCPanel"
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelContainer1.Text = "panelContainer1"
        Me.DockPanel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel4.Width = 300
        Me.DockPanel4.Text = "DockPanel4"
        Me.DockPanel4_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl3.Height = 200
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1_Container.Controls.Add(Me.GridControl1)
        Me.DetalleOCPanel.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel4.Controls.Add(Me.DockPanel4_Container)
        Me.DockPanel4_Container.Controls.Add(Me.GridControl2)
        Me.DockPanel4_Container.Controls.Add(Me.StandaloneBarDockControl1)
        Me.DockPanel4_Container.Controls.Add(Me.GridControl3)
        '
        'PurchaseDocumentsForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.DetalleOCPanel)
        Me.Controls.Add(Me.DockPanel4)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "PurchaseDocumentsForm"
        Me.Text = "PurchaseDocumentsForm"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents DocumentosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoMovimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumSuc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDPersonalizado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDCliente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colConcepto1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCategoria1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colArea As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAlmacen As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colUserAprobado2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCategoria2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ImporteCol As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ImporteComprobadoCol As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPagado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaAprobado1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colUserAprobado1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRelacionadoCon As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents DetalleOCPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DesdeEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents HastaEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colFechaVencimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDiaVencidos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colSaldo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents DetalleOrdenesComprasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colIDDocumento1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreCliente1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTasaIVA As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTIEPS As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoCambio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDiasVencimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colHasIncidencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colProcesoActual As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstadoOrden1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstatusFactura1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstatusRecepcion1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDiferenciaCantidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCantidadRecepcionada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioCosto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioFactura As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDiferenciaPrecio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteCostoTotal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMoneda As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstadoRecepcion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPorcFactura1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPorcRecepcionado1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPorcCumplimiento1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colConceptoAdic As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colObservaciones As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstado1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDSubasta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDGrupo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colEstadoCuenta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents StatusA As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents GridBand13 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn25 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImpuesto1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImpuesto2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImpuesto3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLote As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLoteExistencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLoteRef As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumeroParte As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumeroSerie As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colU_ID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn20 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn21 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteCosto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteCostoIVA As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioCostoDescuentoSimple As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioCostoIVASimple As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioCostoSimple As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioCostoTotalSimple As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn22 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMerma As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colClass2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn24 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaCaducidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents PaquetesBand As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colPaqPaquetes As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPaqUnidadesPack As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPaqCostoPack As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPaqDescuentoPack As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand15 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFactor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand16 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colPorcDescuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand17 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colImporteCostoConDescuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIVA As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand18 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDProductoActivoFijo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand19 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDObra As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand20 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colClass1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn23 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand21 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn16 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand22 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colNoDeducible As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRetencionISR As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRetencionIVA As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIEPS As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTasaIEPS As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPromo_Comision As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPromo_Descuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPromo_Precio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreTipoProd As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDRef As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colConfirmadoPor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteAutorizado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents colFacturas As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colOrdenesCompra As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand12 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand8 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand9 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand10 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand23 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colTotalFactura As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTotalDiferencias As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTotalPagar As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTotalDiferenciasCuentaPorPagar As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand11 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand14 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colFactura As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDDocumentoRecepcion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteRelacionado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colTotalDiferencias2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
End Class
End Namespace
