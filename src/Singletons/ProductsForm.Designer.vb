Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend NotInheritable Class ProductsForm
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

    'Required by the Windows Form Designer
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
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.SYSAVIA = New ElraDor.MbDataSet()
        Me.ProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.BuscarLabel = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TextEdit1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.TipoLabel = New DevExpress.XtraBars.BarStaticItem()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.Catalogos1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.TiposProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemRadioGroup1 = New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colIDProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPresentacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDTipoProd = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreTipoProd = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMarca = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colModelo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNParte = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNSerie = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSKU = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colInventariable = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAnaquel = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAnaquel_Nivel = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCategoria1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCategoria2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPPrecioCosto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPPrecioVenta1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPPrecioVenta2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPPrecioVenta3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPPrecioVenta4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPPrecioVenta5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPTasaIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPTasaIEPS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSQLCode = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colVBCode = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSubcuenta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colVersion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDEmpresa = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPPrecioVenta10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPPrecioVenta6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPPrecioVenta7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPPrecioVenta8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPPrecioVenta9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPlacas = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPorcGanancia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMotorSerie = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaBaja = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colECO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCodigoBarra = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescuentoMax = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.colCuentaAlmacen = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCuentaCosto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCuentaDescuento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCuentaDepreciacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCuentaIngresos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.colPresentacionUnidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEquivalente1Presentacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEquivalente1Unidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaCompra = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEquivalente2Presentacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEquivalente2Unidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.RepositoryItemButtonEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.RepositoryItemButtonEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.ImageCollection2 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.colSAT_ClaveProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSAT_ClaveUnidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colWeb_Oferta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClase1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colGrupo1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colWeb_Mostrar = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colColor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTalla = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSAT_ClaveProducto1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSAT_ClaveUnidad1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.colCodigoBarraAuto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.colCodigoBarraAuto2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.colClaseSistema = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colPFactorMonedero = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMonederoDescuentoAdicional = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMonederoDescuentoIDProductos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMonedaBase = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemComboBox3 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colComisionVenta1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colComisionVenta3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colComisionVenta2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colComisionVenta4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colComisionVenta5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstadoProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMonederoDescuentoTiposProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem27 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem28 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem29 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem30 = New DevExpress.XtraBars.BarButtonItem()
        Me.colPrecioPublico = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem31 = New DevExpress.XtraBars.BarButtonItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.DockPanel4 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel4_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.ButtonEdit1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.BarButtonItem32 = New DevExpress.XtraBars.BarButtonItem()
        Me.ButtonEdit2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.colSATObjetoImpuesto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemComboBox4 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colSATPesoBrutoKG = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSATPesoNetoKG = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreAlternativoFactura = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colETPermSCT = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colETPolizaCarga = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colETPolizaRespCivil = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colETPrimaSeguro = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colETNumPermisoSCT = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colETConfigVehicular = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colETAseguraRespCivil = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colETAseguraCarga = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMonedaBaseCompra = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colModoCotizacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colCantidadPPrecioVenta2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCantidadPPrecioVenta3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCantidadPPrecioVenta4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCantidadPPrecioVenta5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCantidadPPrecioVenta6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCantidadPPrecioVenta7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCantidadPPrecioVenta8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCantidadPPrecioVenta9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCantidadPPrecioVenta10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem33 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem34 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.RepositoryItemComboBox5 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemComboBox6 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BarButtonItem35 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem36 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem37 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem38 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem39 = New DevExpress.XtraBars.BarButtonItem()
        Me.colPTasaIEPSCompras = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem40 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridView2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand19 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIDTipoProd1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreTipoProd1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCategoria11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCategoria21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTasaIVADef = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTasaIEPSDef = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClase = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSubClase = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colGrupo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSubGrupo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand22 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSAT_ClaveProducto2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSAT_ClaveUnidad2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand21 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colTPFactorMonedero = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand20 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colMargenPrecioVenta1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMargenPrecioVenta2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMargenPrecioVenta3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMargenPrecioVenta4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand23 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colCuentaAlmacen1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCuentaCosto1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCuentaDepreciacion1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCuentaDescuento1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCuentaIngresos1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand24 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colNValor21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDepreciacionesTasa = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTotalPaquetes = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTotalSubProductos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand12 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand27 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand26 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand18 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand28 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand10 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand9 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand25 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand11 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand16 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand13 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand14 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand15 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand17 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.SuspendLayout()
        '
        'SYSAVIA
        '
        Me.SYSAVIA.DataSetName = "MbDataSet"
        Me.SYSAVIA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductosBindingSource
        '
        Me.ProductosBindingSource.DataMember = "Productos"
        Me.ProductosBindingSource.DataSource = Me.SYSAVIA
        '
        'Catalogos1BindingSource
        '
        Me.Catalogos1BindingSource.DataMember = "Catalogos1"
        Me.Catalogos1BindingSource.DataSource = Me.SYSAVIA
        '
        'TiposProductosBindingSource
        '
        Me.TiposProductosBindingSource.DataMember = "TiposProductos"
        Me.TiposProductosBindingSource.DataSource = Me.SYSAVIA
        '
        'Status
        '
        Me.Status.Caption = "Status"
        Me.Status.Edit = Me.RepositoryItemProgressBar1
        '
        'BuscarLabel
        '
        Me.BuscarLabel.Caption = "BuscarLabel"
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
        'TipoLabel
        '
        Me.TipoLabel.Caption = "TipoLabel"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "BarButtonItem13"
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
        'BarButtonItem24
        '
        Me.BarButtonItem24.Caption = "BarButtonItem24"
        '
        'BarButtonItem23
        '
        Me.BarButtonItem23.Caption = "BarButtonItem23"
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
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "BarButtonItem14"
        '
        'BarButtonItem36
        '
        Me.BarButtonItem36.Caption = "BarButtonItem36"
        '
        'BarButtonItem37
        '
        Me.BarButtonItem37.Caption = "BarButtonItem37"
        '
        'BarButtonItem38
        '
        Me.BarButtonItem38.Caption = "BarButtonItem38"
        '
        'BarButtonItem39
        '
        Me.BarButtonItem39.Caption = "BarButtonItem39"
        '
        'BarButtonItem40
        '
        Me.BarButtonItem40.Caption = "BarButtonItem40"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.Status, Me.BuscarLabel, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.TipoLabel, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem24, Me.BarButtonItem23, Me.BarButtonItem25, Me.BarButtonItem26, Me.BarButtonItem27, Me.BarButtonItem28, Me.BarButtonItem29, Me.BarButtonItem30, Me.BarButtonItem31, Me.BarButtonItem32, Me.BarButtonItem33, Me.BarButtonItem34, Me.BarButtonItem35, Me.BarButtonItem14, Me.BarButtonItem36, Me.BarButtonItem37, Me.BarButtonItem38, Me.BarButtonItem39, Me.BarButtonItem40})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2, Me.RibbonPage3, Me.RibbonPage4})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemProgressBar1, Me.RepositoryItemCheckEdit1, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemRadioGroup1, Me.RepositoryItemTextEdit1, Me.RepositoryItemMemoExEdit1, Me.RepositoryItemButtonEdit1, Me.RepositoryItemButtonEdit2, Me.RepositoryItemButtonEdit3, Me.RepositoryItemComboBox1, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemComboBox2, Me.RepositoryItemComboBox3, Me.RepositoryItemComboBox4, Me.RepositoryItemLookUpEdit4, Me.RepositoryItemComboBox5, Me.RepositoryItemComboBox6, Me.RepositoryItemTextEdit2})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup4, Me.RibbonPageGroup5, Me.RibbonPageGroup7, Me.RibbonPageGroup8})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "RibbonPage3"
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup6, Me.RibbonPageGroup9, Me.RibbonPageGroup10})
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "RibbonPage4"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.Status, Me.BuscarLabel, Me.BarButtonItem1, Me.BarButtonItem2})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.TipoLabel, Me.BarButtonItem7})
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem8})
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11})
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem15, Me.BarButtonItem16})
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22})
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "RibbonPageGroup7"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem24, Me.BarButtonItem23})
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "RibbonPageGroup8"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem25, Me.BarButtonItem26, Me.BarButtonItem27, Me.BarButtonItem28, Me.BarButtonItem29, Me.BarButtonItem30, Me.BarButtonItem31, Me.BarButtonItem32})
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "RibbonPageGroup6"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "RibbonPageGroup9"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem39, Me.BarButtonItem40})
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.Text = "RibbonPageGroup10"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.AddRange(New System.Windows.Forms.Control() {Me.barDockControlTop, Me.barDockControlBottom, Me.barDockControlLeft, Me.barDockControlRight, Me.StandaloneBarDockControl1})
        Me.BarManager1.Form = Me
        '
        'Bar1
        '
        Me.Bar1.BarName = "Bar1"
        Me.Bar1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem33, Me.BarButtonItem34, Me.BarButtonItem35, Me.BarButtonItem14, Me.BarButtonItem36, Me.BarButtonItem37, Me.BarButtonItem38})
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar1.Text = "Bar1"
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
        Me.GridControl1.DataSource = Me.ProductosBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.Catalogos1BindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl2.Name = "GridControl2"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colIDProducto, Me.colNombreProducto, Me.colPresentacion, Me.colIDTipoProd, Me.colNombreTipoProd, Me.colMarca, Me.colModelo, Me.colNParte, Me.colNSerie, Me.colSKU, Me.colInventariable, Me.colAnaquel, Me.colAnaquel_Nivel, Me.colCategoria1, Me.colCategoria2, Me.colPPrecioCosto, Me.colPPrecioVenta1, Me.colPPrecioVenta2, Me.colPPrecioVenta3, Me.colPPrecioVenta4, Me.colPPrecioVenta5, Me.colPTasaIVA, Me.colPTasaIEPS, Me.colSQLCode, Me.colVBCode, Me.colSubcuenta, Me.colVersion, Me.colIDEmpresa, Me.colPPrecioVenta10, Me.colPPrecioVenta6, Me.colPPrecioVenta7, Me.colPPrecioVenta8, Me.colPPrecioVenta9, Me.colNValor1, Me.colNValor2, Me.colPlacas, Me.colPorcGanancia, Me.colMotorSerie, Me.colFechaBaja, Me.colECO, Me.colCodigoBarra, Me.colDescuentoMax, Me.colCuentaAlmacen, Me.colCuentaCosto, Me.colCuentaDescuento, Me.colCuentaDepreciacion, Me.colCuentaIngresos, Me.colPresentacionUnidad, Me.colEquivalente1Presentacion, Me.colEquivalente1Unidad, Me.colFechaCompra, Me.colCampo1, Me.colCampo2, Me.colCampo3, Me.colCampo4, Me.colCampo5, Me.colCampo6, Me.colEquivalente2Presentacion, Me.colEquivalente2Unidad, Me.colNValor3, Me.colNValor4, Me.colNValor5, Me.colNValor6, Me.colSAT_ClaveProducto, Me.colSAT_ClaveUnidad, Me.colWeb_Oferta, Me.colClase1, Me.colGrupo1, Me.colWeb_Mostrar, Me.colColor, Me.colTalla, Me.colSAT_ClaveProducto1, Me.colSAT_ClaveUnidad1, Me.colCodigoBarraAuto, Me.colCodigoBarraAuto2, Me.colClaseSistema, Me.colPFactorMonedero, Me.colMonederoDescuentoAdicional, Me.colMonederoDescuentoIDProductos, Me.colMonedaBase, Me.colComisionVenta1, Me.colComisionVenta3, Me.colComisionVenta2, Me.colComisionVenta4, Me.colComisionVenta5, Me.colEstadoProducto, Me.colMonederoDescuentoTiposProducto, Me.colPrecioPublico, Me.colSATObjetoImpuesto, Me.colSATPesoBrutoKG, Me.colSATPesoNetoKG, Me.colNombreAlternativoFactura, Me.colETPermSCT, Me.colETPolizaCarga, Me.colETPolizaRespCivil, Me.colETPrimaSeguro, Me.colETNumPermisoSCT, Me.colETConfigVehicular, Me.colETAseguraRespCivil, Me.colETAseguraCarga, Me.colMonedaBaseCompra, Me.colModoCotizacion, Me.colCantidadPPrecioVenta2, Me.colCantidadPPrecioVenta3, Me.colCantidadPPrecioVenta4, Me.colCantidadPPrecioVenta5, Me.colCantidadPPrecioVenta6, Me.colCantidadPPrecioVenta7, Me.colCantidadPPrecioVenta8, Me.colCantidadPPrecioVenta9, Me.colCantidadPPrecioVenta10, Me.colPTasaIEPSCompras})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.VisibleIndex = 0
        Me.colNombreProducto.FieldName = "NombreProducto"
        Me.colNombreProducto.VisibleIndex = 1
        Me.colPresentacion.FieldName = "Presentacion"
        Me.colPresentacion.VisibleIndex = 2
        Me.colIDTipoProd.FieldName = "IDTipoProd"
        Me.colIDTipoProd.VisibleIndex = 3
        Me.colNombreTipoProd.FieldName = "NombreTipoProd"
        Me.colNombreTipoProd.VisibleIndex = 4
        Me.colMarca.FieldName = "Marca"
        Me.colMarca.VisibleIndex = 5
        Me.colModelo.FieldName = "Modelo"
        Me.colModelo.VisibleIndex = 6
        Me.colNParte.FieldName = "NParte"
        Me.colNParte.VisibleIndex = 7
        Me.colNSerie.FieldName = "NSerie"
        Me.colNSerie.VisibleIndex = 8
        Me.colSKU.FieldName = "SKU"
        Me.colSKU.VisibleIndex = 9
        Me.colInventariable.FieldName = "Inventariable"
        Me.colInventariable.VisibleIndex = 10
        Me.colAnaquel.FieldName = "Anaquel"
        Me.colAnaquel.VisibleIndex = 11
        Me.colAnaquel_Nivel.FieldName = "Anaquel_Nivel"
        Me.colAnaquel_Nivel.VisibleIndex = 12
        Me.colCategoria1.FieldName = "Categoria1"
        Me.colCategoria1.VisibleIndex = 13
        Me.colCategoria2.FieldName = "Categoria2"
        Me.colCategoria2.VisibleIndex = 14
        Me.colPPrecioCosto.FieldName = "PPrecioCosto"
        Me.colPPrecioCosto.VisibleIndex = 15
        Me.colPPrecioVenta1.FieldName = "PPrecioVenta1"
        Me.colPPrecioVenta1.VisibleIndex = 16
        Me.colPPrecioVenta2.FieldName = "PPrecioVenta2"
        Me.colPPrecioVenta2.VisibleIndex = 17
        Me.colPPrecioVenta3.FieldName = "PPrecioVenta3"
        Me.colPPrecioVenta3.VisibleIndex = 18
        Me.colPPrecioVenta4.FieldName = "PPrecioVenta4"
        Me.colPPrecioVenta4.VisibleIndex = 19
        Me.colPPrecioVenta5.FieldName = "PPrecioVenta5"
        Me.colPPrecioVenta5.VisibleIndex = 20
        Me.colPTasaIVA.FieldName = "PTasaIVA"
        Me.colPTasaIVA.VisibleIndex = 21
        Me.colPTasaIEPS.FieldName = "PTasaIEPS"
        Me.colPTasaIEPS.VisibleIndex = 22
        Me.colSQLCode.FieldName = "SQLCode"
        Me.colSQLCode.VisibleIndex = 23
        Me.colVBCode.FieldName = "VBCode"
        Me.colVBCode.VisibleIndex = 24
        Me.colSubcuenta.FieldName = "Subcuenta"
        Me.colSubcuenta.VisibleIndex = 25
        Me.colVersion.FieldName = "Version"
        Me.colVersion.VisibleIndex = 26
        Me.colIDEmpresa.FieldName = "IDEmpresa"
        Me.colIDEmpresa.VisibleIndex = 27
        Me.colPPrecioVenta10.FieldName = "PPrecioVenta10"
        Me.colPPrecioVenta10.VisibleIndex = 28
        Me.colPPrecioVenta6.FieldName = "PPrecioVenta6"
        Me.colPPrecioVenta6.VisibleIndex = 29
        Me.colPPrecioVenta7.FieldName = "PPrecioVenta7"
        Me.colPPrecioVenta7.VisibleIndex = 30
        Me.colPPrecioVenta8.FieldName = "PPrecioVenta8"
        Me.colPPrecioVenta8.VisibleIndex = 31
        Me.colPPrecioVenta9.FieldName = "PPrecioVenta9"
        Me.colPPrecioVenta9.VisibleIndex = 32
        Me.colNValor1.FieldName = "NValor1"
        Me.colNValor1.VisibleIndex = 33
        Me.colNValor2.FieldName = "NValor2"
        Me.colNValor2.VisibleIndex = 34
        Me.colPlacas.FieldName = "Placas"
        Me.colPlacas.VisibleIndex = 35
        Me.colPorcGanancia.FieldName = "PorcGanancia"
        Me.colPorcGanancia.VisibleIndex = 36
        Me.colMotorSerie.FieldName = "MotorSerie"
        Me.colMotorSerie.VisibleIndex = 37
        Me.colFechaBaja.FieldName = "FechaBaja"
        Me.colFechaBaja.VisibleIndex = 38
        Me.colECO.FieldName = "ECO"
        Me.colECO.VisibleIndex = 39
        Me.colCodigoBarra.FieldName = "CodigoBarra"
        Me.colCodigoBarra.VisibleIndex = 40
        Me.colDescuentoMax.FieldName = "DescuentoMax"
        Me.colDescuentoMax.VisibleIndex = 41
        Me.colCuentaAlmacen.FieldName = "CuentaAlmacen"
        Me.colCuentaAlmacen.VisibleIndex = 42
        Me.colCuentaCosto.FieldName = "CuentaCosto"
        Me.colCuentaCosto.VisibleIndex = 43
        Me.colCuentaDescuento.FieldName = "CuentaDescuento"
        Me.colCuentaDescuento.VisibleIndex = 44
        Me.colCuentaDepreciacion.FieldName = "CuentaDepreciacion"
        Me.colCuentaDepreciacion.VisibleIndex = 45
        Me.colCuentaIngresos.FieldName = "CuentaIngresos"
        Me.colCuentaIngresos.VisibleIndex = 46
        Me.colPresentacionUnidad.FieldName = "PresentacionUnidad"
        Me.colPresentacionUnidad.VisibleIndex = 47
        Me.colEquivalente1Presentacion.FieldName = "Equivalente1Presentacion"
        Me.colEquivalente1Presentacion.VisibleIndex = 48
        Me.colEquivalente1Unidad.FieldName = "Equivalente1Unidad"
        Me.colEquivalente1Unidad.VisibleIndex = 49
        Me.colFechaCompra.FieldName = "FechaCompra"
        Me.colFechaCompra.VisibleIndex = 50
        Me.colCampo1.FieldName = "Campo1"
        Me.colCampo1.VisibleIndex = 51
        Me.colCampo2.FieldName = "Campo2"
        Me.colCampo2.VisibleIndex = 52
        Me.colCampo3.FieldName = "Campo3"
        Me.colCampo3.VisibleIndex = 53
        Me.colCampo4.FieldName = "Campo4"
        Me.colCampo4.VisibleIndex = 54
        Me.colCampo5.FieldName = "Campo5"
        Me.colCampo5.VisibleIndex = 55
        Me.colCampo6.FieldName = "Campo6"
        Me.colCampo6.VisibleIndex = 56
        Me.colEquivalente2Presentacion.FieldName = "Equivalente2Presentacion"
        Me.colEquivalente2Presentacion.VisibleIndex = 57
        Me.colEquivalente2Unidad.FieldName = "Equivalente2Unidad"
        Me.colEquivalente2Unidad.VisibleIndex = 58
        Me.colNValor3.FieldName = "NValor3"
        Me.colNValor3.VisibleIndex = 59
        Me.colNValor4.FieldName = "NValor4"
        Me.colNValor4.VisibleIndex = 60
        Me.colNValor5.FieldName = "NValor5"
        Me.colNValor5.VisibleIndex = 61
        Me.colNValor6.FieldName = "NValor6"
        Me.colNValor6.VisibleIndex = 62
        Me.colSAT_ClaveProducto.FieldName = "SAT_ClaveProducto"
        Me.colSAT_ClaveProducto.VisibleIndex = 63
        Me.colSAT_ClaveUnidad.FieldName = "SAT_ClaveUnidad"
        Me.colSAT_ClaveUnidad.VisibleIndex = 64
        Me.colWeb_Oferta.FieldName = "Web_Oferta"
        Me.colWeb_Oferta.VisibleIndex = 65
        Me.colClase1.FieldName = "Clase"
        Me.colClase1.VisibleIndex = 66
        Me.colGrupo1.FieldName = "Grupo"
        Me.colGrupo1.VisibleIndex = 67
        Me.colWeb_Mostrar.FieldName = "Web_Mostrar"
        Me.colWeb_Mostrar.VisibleIndex = 68
        Me.colColor.FieldName = "Color"
        Me.colColor.VisibleIndex = 69
        Me.colTalla.FieldName = "Talla"
        Me.colTalla.VisibleIndex = 70
        Me.colSAT_ClaveProducto1.FieldName = "SAT_ClaveProducto"
        Me.colSAT_ClaveProducto1.VisibleIndex = 71
        Me.colSAT_ClaveUnidad1.FieldName = "SAT_ClaveUnidad"
        Me.colSAT_ClaveUnidad1.VisibleIndex = 72
        Me.colCodigoBarraAuto.FieldName = "CodigoBarraAuto"
        Me.colCodigoBarraAuto.VisibleIndex = 73
        Me.colCodigoBarraAuto2.FieldName = "CodigoBarraAuto2"
        Me.colCodigoBarraAuto2.VisibleIndex = 74
        Me.colClaseSistema.FieldName = "ClaseSistema"
        Me.colClaseSistema.VisibleIndex = 75
        Me.colPFactorMonedero.FieldName = "PFactorMonedero"
        Me.colPFactorMonedero.VisibleIndex = 76
        Me.colMonederoDescuentoAdicional.FieldName = "MonederoDescuentoAdicional"
        Me.colMonederoDescuentoAdicional.VisibleIndex = 77
        Me.colMonederoDescuentoIDProductos.FieldName = "MonederoDescuentoIDProductos"
        Me.colMonederoDescuentoIDProductos.VisibleIndex = 78
        Me.colMonedaBase.FieldName = "MonedaBase"
        Me.colMonedaBase.VisibleIndex = 79
        Me.colComisionVenta1.FieldName = "ComisionVenta1"
        Me.colComisionVenta1.VisibleIndex = 80
        Me.colComisionVenta3.FieldName = "ComisionVenta3"
        Me.colComisionVenta3.VisibleIndex = 81
        Me.colComisionVenta2.FieldName = "ComisionVenta2"
        Me.colComisionVenta2.VisibleIndex = 82
        Me.colComisionVenta4.FieldName = "ComisionVenta4"
        Me.colComisionVenta4.VisibleIndex = 83
        Me.colComisionVenta5.FieldName = "ComisionVenta5"
        Me.colComisionVenta5.VisibleIndex = 84
        Me.colEstadoProducto.FieldName = "EstadoProducto"
        Me.colEstadoProducto.VisibleIndex = 85
        Me.colMonederoDescuentoTiposProducto.FieldName = "MonederoDescuentoTiposProducto"
        Me.colMonederoDescuentoTiposProducto.VisibleIndex = 86
        Me.colPrecioPublico.FieldName = "PrecioPublico"
        Me.colPrecioPublico.VisibleIndex = 87
        Me.colSATObjetoImpuesto.FieldName = "SATObjetoImpuesto"
        Me.colSATObjetoImpuesto.VisibleIndex = 88
        Me.colSATPesoBrutoKG.FieldName = "SATPesoBrutoKG"
        Me.colSATPesoBrutoKG.VisibleIndex = 89
        Me.colSATPesoNetoKG.FieldName = "SATPesoNetoKG"
        Me.colSATPesoNetoKG.VisibleIndex = 90
        Me.colNombreAlternativoFactura.FieldName = "NombreAlternativoFactura"
        Me.colNombreAlternativoFactura.VisibleIndex = 91
        Me.colETPermSCT.FieldName = "ETPermSCT"
        Me.colETPermSCT.VisibleIndex = 92
        Me.colETPolizaCarga.FieldName = "ETPolizaCarga"
        Me.colETPolizaCarga.VisibleIndex = 93
        Me.colETPolizaRespCivil.FieldName = "ETPolizaRespCivil"
        Me.colETPolizaRespCivil.VisibleIndex = 94
        Me.colETPrimaSeguro.FieldName = "ETPrimaSeguro"
        Me.colETPrimaSeguro.VisibleIndex = 95
        Me.colETNumPermisoSCT.FieldName = "ETNumPermisoSCT"
        Me.colETNumPermisoSCT.VisibleIndex = 96
        Me.colETConfigVehicular.FieldName = "ETConfigVehicular"
        Me.colETConfigVehicular.VisibleIndex = 97
        Me.colETAseguraRespCivil.FieldName = "ETAseguraRespCivil"
        Me.colETAseguraRespCivil.VisibleIndex = 98
        Me.colETAseguraCarga.FieldName = "ETAseguraCarga"
        Me.colETAseguraCarga.VisibleIndex = 99
        Me.colMonedaBaseCompra.FieldName = "MonedaBaseCompra"
        Me.colMonedaBaseCompra.VisibleIndex = 100
        Me.colModoCotizacion.FieldName = "ModoCotizacion"
        Me.colModoCotizacion.VisibleIndex = 101
        Me.colCantidadPPrecioVenta2.FieldName = "CantidadPPrecioVenta2"
        Me.colCantidadPPrecioVenta2.VisibleIndex = 102
        Me.colCantidadPPrecioVenta3.FieldName = "CantidadPPrecioVenta3"
        Me.colCantidadPPrecioVenta3.VisibleIndex = 103
        Me.colCantidadPPrecioVenta4.FieldName = "CantidadPPrecioVenta4"
        Me.colCantidadPPrecioVenta4.VisibleIndex = 104
        Me.colCantidadPPrecioVenta5.FieldName = "CantidadPPrecioVenta5"
        Me.colCantidadPPrecioVenta5.VisibleIndex = 105
        Me.colCantidadPPrecioVenta6.FieldName = "CantidadPPrecioVenta6"
        Me.colCantidadPPrecioVenta6.VisibleIndex = 106
        Me.colCantidadPPrecioVenta7.FieldName = "CantidadPPrecioVenta7"
        Me.colCantidadPPrecioVenta7.VisibleIndex = 107
        Me.colCantidadPPrecioVenta8.FieldName = "CantidadPPrecioVenta8"
        Me.colCantidadPPrecioVenta8.VisibleIndex = 108
        Me.colCantidadPPrecioVenta9.FieldName = "CantidadPPrecioVenta9"
        Me.colCantidadPPrecioVenta9.VisibleIndex = 109
        Me.colCantidadPPrecioVenta10.FieldName = "CantidadPPrecioVenta10"
        Me.colCantidadPPrecioVenta10.VisibleIndex = 110
        Me.colPTasaIEPSCompras.FieldName = "PTasaIEPSCompras"
        Me.colPTasaIEPSCompras.VisibleIndex = 111
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colIDTipoProd1, Me.colNombreTipoProd1, Me.colCategoria11, Me.colCategoria21, Me.colTasaIVADef, Me.colTasaIEPSDef, Me.colNValor11, Me.colClase, Me.colSubClase, Me.colGrupo, Me.colSubGrupo, Me.GridColumn1, Me.colSAT_ClaveProducto2, Me.GridColumn2, Me.colSAT_ClaveUnidad2, Me.colTPFactorMonedero, Me.colMargenPrecioVenta1, Me.colMargenPrecioVenta2, Me.colMargenPrecioVenta3, Me.colMargenPrecioVenta4, Me.colCuentaAlmacen1, Me.colCuentaCosto1, Me.colCuentaDepreciacion1, Me.colCuentaDescuento1, Me.colCuentaIngresos1, Me.colNValor21, Me.colDepreciacionesTasa, Me.colTotalPaquetes, Me.colTotalSubProductos})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.colIDTipoProd1.FieldName = "IDTipoProd1"
        Me.colIDTipoProd1.VisibleIndex = 0
        Me.colNombreTipoProd1.FieldName = "NombreTipoProd1"
        Me.colNombreTipoProd1.VisibleIndex = 1
        Me.colCategoria11.FieldName = "Categoria11"
        Me.colCategoria11.VisibleIndex = 2
        Me.colCategoria21.FieldName = "Categoria21"
        Me.colCategoria21.VisibleIndex = 3
        Me.colTasaIVADef.FieldName = "TasaIVADef"
        Me.colTasaIVADef.VisibleIndex = 4
        Me.colTasaIEPSDef.FieldName = "TasaIEPSDef"
        Me.colTasaIEPSDef.VisibleIndex = 5
        Me.colNValor11.FieldName = "NValor11"
        Me.colNValor11.VisibleIndex = 6
        Me.colClase.FieldName = "Clase"
        Me.colClase.VisibleIndex = 7
        Me.colSubClase.FieldName = "SubClase"
        Me.colSubClase.VisibleIndex = 8
        Me.colGrupo.FieldName = "Grupo"
        Me.colGrupo.VisibleIndex = 9
        Me.colSubGrupo.FieldName = "SubGrupo"
        Me.colSubGrupo.VisibleIndex = 10
        Me.colSAT_ClaveProducto2.FieldName = "SAT_ClaveProducto2"
        Me.colSAT_ClaveProducto2.VisibleIndex = 12
        Me.colSAT_ClaveUnidad2.FieldName = "SAT_ClaveUnidad2"
        Me.colSAT_ClaveUnidad2.VisibleIndex = 14
        Me.colTPFactorMonedero.FieldName = "TPFactorMonedero"
        Me.colTPFactorMonedero.VisibleIndex = 15
        Me.colMargenPrecioVenta1.FieldName = "MargenPrecioVenta1"
        Me.colMargenPrecioVenta1.VisibleIndex = 16
        Me.colMargenPrecioVenta2.FieldName = "MargenPrecioVenta2"
        Me.colMargenPrecioVenta2.VisibleIndex = 17
        Me.colMargenPrecioVenta3.FieldName = "MargenPrecioVenta3"
        Me.colMargenPrecioVenta3.VisibleIndex = 18
        Me.colMargenPrecioVenta4.FieldName = "MargenPrecioVenta4"
        Me.colMargenPrecioVenta4.VisibleIndex = 19
        Me.colCuentaAlmacen1.FieldName = "CuentaAlmacen1"
        Me.colCuentaAlmacen1.VisibleIndex = 20
        Me.colCuentaCosto1.FieldName = "CuentaCosto1"
        Me.colCuentaCosto1.VisibleIndex = 21
        Me.colCuentaDepreciacion1.FieldName = "CuentaDepreciacion1"
        Me.colCuentaDepreciacion1.VisibleIndex = 22
        Me.colCuentaDescuento1.FieldName = "CuentaDescuento1"
        Me.colCuentaDescuento1.VisibleIndex = 23
        Me.colCuentaIngresos1.FieldName = "CuentaIngresos1"
        Me.colCuentaIngresos1.VisibleIndex = 24
        Me.colNValor21.FieldName = "NValor21"
        Me.colNValor21.VisibleIndex = 25
        Me.colDepreciacionesTasa.FieldName = "DepreciacionesTasa"
        Me.colDepreciacionesTasa.VisibleIndex = 26
        Me.colTotalPaquetes.FieldName = "TotalPaquetes"
        Me.colTotalPaquetes.VisibleIndex = 27
        Me.colTotalSubProductos.FieldName = "TotalSubProductos"
        Me.colTotalSubProductos.VisibleIndex = 28
        '
        'ClientPanel
        '
        Me.ClientPanel.Controls.Add(Me.PanelControl1)
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientPanel.Name = "ClientPanel"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Controls.Add(Me.XtraTabControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Name = "PanelControl1"
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "LabelControl3"
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "LabelControl2"
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "LabelControl1"
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Dock = System.Windows.Forms.DockStyle.Top
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage1)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage2)
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.XtraTabControl1.Height = 200
        Me.XtraTabControl1.Name = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Text = "XtraTabPage1"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Text = "XtraTabPage2"
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.Label1)
        Me.DockPanel1_Container.Controls.Add(Me.PictureEdit1)
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.Label1.Name = "Label1"
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Dock = System.Windows.Forms.DockStyle.Top
        '
        'DockPanel4
        '
        Me.DockPanel4.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel4.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel4.Controls.Add(Me.DockPanel4_Container)
        Me.DockPanel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel4.Width = 300
        Me.DockPanel4.Name = "DockPanel4"
        Me.DockPanel4.Text = "DockPanel4"
        '
        'DockPanel4_Container
        '
        Me.DockPanel4_Container.Controls.Add(Me.LabelControl5)
        Me.DockPanel4_Container.Controls.Add(Me.ButtonEdit1)
        Me.DockPanel4_Container.Controls.Add(Me.ButtonEdit2)
        Me.DockPanel4_Container.Controls.Add(Me.LabelControl4)
        Me.DockPanel4_Container.Controls.Add(Me.StandaloneBarDockControl1)
        Me.DockPanel4_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel4_Container.Name = "DockPanel4_Container"
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Text = "LabelControl5"
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonEdit1.Name = "ButtonEdit1"
        Me.ButtonEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonEdit2.Name = "ButtonEdit2"
        Me.ButtonEdit2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Text = "LabelControl4"
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        '
        'ProductsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.DockPanel4)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "ProductsForm"
        Me.Text = "ProductsForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents ProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents BuscarLabel As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TipoLabel As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents Catalogos1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents TiposProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemRadioGroup1 As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colIDProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPresentacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDTipoProd As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreTipoProd As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMarca As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colModelo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNParte As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNSerie As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSKU As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colInventariable As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAnaquel As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAnaquel_Nivel As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCategoria1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCategoria2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPPrecioCosto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPPrecioVenta1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPPrecioVenta2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPPrecioVenta3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPPrecioVenta4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPPrecioVenta5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPTasaIVA As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPTasaIEPS As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSQLCode As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVBCode As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSubcuenta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVersion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDEmpresa As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPPrecioVenta10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPPrecioVenta6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPPrecioVenta7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPPrecioVenta8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPPrecioVenta9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPlacas As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPorcGanancia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMotorSerie As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaBaja As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colECO As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCodigoBarra As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescuentoMax As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colCuentaAlmacen As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaCosto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaDescuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaDepreciacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaIngresos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colPresentacionUnidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEquivalente1Presentacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEquivalente1Unidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaCompra As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEquivalente2Presentacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEquivalente2Unidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents RepositoryItemButtonEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents RepositoryItemButtonEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents ImageCollection2 As DevExpress.Utils.ImageCollection
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colSAT_ClaveProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSAT_ClaveUnidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colWeb_Oferta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colClase1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colGrupo1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colWeb_Mostrar As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colColor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTalla As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSAT_ClaveProducto1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSAT_ClaveUnidad1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colCodigoBarraAuto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colCodigoBarraAuto2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colClaseSistema As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colPFactorMonedero As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMonederoDescuentoAdicional As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMonederoDescuentoIDProductos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMonedaBase As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemComboBox3 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colComisionVenta1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colComisionVenta3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colComisionVenta2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colComisionVenta4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colComisionVenta5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstadoProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMonederoDescuentoTiposProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem27 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem28 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem29 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem30 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colPrecioPublico As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem31 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents DockPanel4 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ButtonEdit1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents BarButtonItem32 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ButtonEdit2 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colSATObjetoImpuesto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemComboBox4 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colSATPesoBrutoKG As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSATPesoNetoKG As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreAlternativoFactura As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colETPermSCT As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colETPolizaCarga As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colETPolizaRespCivil As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colETPrimaSeguro As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colETNumPermisoSCT As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colETConfigVehicular As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colETAseguraRespCivil As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colETAseguraCarga As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMonedaBaseCompra As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colModoCotizacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colCantidadPPrecioVenta2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCantidadPPrecioVenta3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCantidadPPrecioVenta4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCantidadPPrecioVenta5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCantidadPPrecioVenta6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCantidadPPrecioVenta7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCantidadPPrecioVenta8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCantidadPPrecioVenta9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCantidadPPrecioVenta10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem33 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem34 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents RepositoryItemComboBox5 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemComboBox6 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents BarButtonItem35 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem36 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem37 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem38 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem39 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colPTasaIEPSCompras As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem40 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridBand19 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDTipoProd1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreTipoProd1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCategoria11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCategoria21 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTasaIVADef As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTasaIEPSDef As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colClase As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSubClase As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colGrupo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSubGrupo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand22 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSAT_ClaveProducto2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSAT_ClaveUnidad2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand21 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colTPFactorMonedero As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand20 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colMargenPrecioVenta1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMargenPrecioVenta2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMargenPrecioVenta3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMargenPrecioVenta4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand23 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colCuentaAlmacen1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaCosto1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaDepreciacion1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaDescuento1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaIngresos1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand24 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colNValor21 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDepreciacionesTasa As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTotalPaquetes As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTotalSubProductos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand12 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand27 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand26 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand8 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand18 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand28 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand10 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand9 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand25 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand11 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand16 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand13 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand14 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand15 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand17 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
End Class
End Namespace
