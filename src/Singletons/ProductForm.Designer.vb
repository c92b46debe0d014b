Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProductForm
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
        Me.ProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SYSAVIA = New ElraDor.MbDataSet()
        Me.Catalogos1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TiposProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.ImageCollection2 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.NombreProductoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IDTipoProdLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.PPrecioVenta1ButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.PPrecioVenta2ButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.PPrecioVenta3ButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.PPrecioVenta4ButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.PPrecioVenta5ButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.DescuentoMaxTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PTasaIVATextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PTasaIEPSTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.InventariableRadioGroup = New DevExpress.XtraEditors.RadioGroup()
        Me.NParteTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NSerieTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ModeloTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.VersionTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SKUTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PlacasTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ECOTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.MotorSerieTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaCompraDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.AnaquelTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Anaquel_NivelTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Categoria2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaBajaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.CodigoBarraTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PorcGananciaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NValor1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NValor2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CuentaAlmacenTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CuentaCostoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CuentaDepreciacionTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CuentaIngresosTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CuentaDescuentoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NValor3TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NValor4TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NValor5TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NValor6TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Campo1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Campo2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Campo3TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Campo4TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Campo5TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Campo6TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PresentacionUnidadTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Equivalente1PresentacionTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Equivalente2PresentacionTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ClaseTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CodigoBarraAutoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Web_MostrarCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.Web_OfertaCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.SAT_ClaveProductoButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.SAT_ClaveUnidadButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.CodigoBarraAuto2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.EstadoProductoComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.MonedaBaseComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ClaseSistemaComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.PFactorMonederoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PrecioPublicoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PresentacionComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Categoria1LookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.ColorLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.TallaLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.SATPesoBrutoKGTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SATPesoNetoKGTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ETNumPermisoSCTTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ETAseguraRespCivilTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ETPolizaRespCivilTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ETAseguraCargaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ETPolizaCargaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ETPrimaSeguroTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CantidadPPrecioVenta2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CantidadPPrecioVenta3TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CantidadPPrecioVenta4TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CantidadPPrecioVenta5TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CantidadPPrecioVenta6TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CantidadPPrecioVenta7TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CantidadPPrecioVenta8TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CantidadPPrecioVenta9TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CantidadPPrecioVenta10TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForIDProducto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNombreProducto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPrecioPublico = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDTipoProd = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPresentacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCodigoBarra = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForClaseSistema = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEstadoProducto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCodigoBarraAuto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForInventariable = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCodigoBarraAuto2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForMonedaBase = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TabbedControlGroup1 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForPPrecioVenta1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPTasaIVA = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPTasaIEPS = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDescuentoMax = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPFactorMonedero = New DevExpress.XtraLayout.LayoutControlItem()
        Me.CostoGroup = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForPPrecioCosto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPorcGanancia = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup9 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForSAT_ClaveUnidad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSATObjetoImpuesto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup13 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForSATPesoNetoKG = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSATPesoBrutoKG = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSAT_ClaveProducto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForNParte = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNSerie = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForVersion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForMotorSerie = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForECO = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForModelo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPlacas = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaCompra = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaBaja = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNValor1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup14 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForETPermSCT = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForETNumPermisoSCT = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForETAseguraRespCivil = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForETAseguraCarga = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForETPrimaSeguro = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForETConfigVehicular = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForETPolizaRespCivil = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForETPolizaCarga = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup8 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForMarca = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSKU = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForClase = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForColor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTalla = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAnaquel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAnaquel_Nivel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForGrupo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCategoria1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCategoria2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup11 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForPresentacionUnidad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEquivalente1Presentacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEquivalente1Unidad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEquivalente2Presentacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEquivalente2Unidad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForCuentaAlmacen = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCuentaDepreciacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCuentaDescuento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCuentaCosto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCuentaIngresos = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup10 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForNValor2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNValor3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNValor4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNValor5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNValor6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCampo1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCampo2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCampo3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCampo4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCampo5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCampo6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup12 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForWeb_Mostrar = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForWeb_Oferta = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.PPrecioVenta6ButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.PPrecioVenta7ButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.PPrecioVenta8ButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.PPrecioVenta9ButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.PPrecioVenta10ButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlGroup16 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.IDProductoButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.ETConfigVehicularLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.ETPermSCTLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.ETRemolqueTipoComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ETRemolquePlacasTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForETRemolqueTipo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForETRemolquePlacas = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ETRemolqueTipo2ComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ETRemolquePlacas2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForETRemolqueTipo2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForETRemolquePlacas2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SATObjetoImpuestoRadioGroup = New DevExpress.XtraEditors.RadioGroup()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.Margen6 = New DevExpress.XtraEditors.TextEdit()
        Me.Margen5 = New DevExpress.XtraEditors.TextEdit()
        Me.Margen4 = New DevExpress.XtraEditors.TextEdit()
        Me.Margen3 = New DevExpress.XtraEditors.TextEdit()
        Me.Margen2 = New DevExpress.XtraEditors.TextEdit()
        Me.Margen7 = New DevExpress.XtraEditors.TextEdit()
        Me.Margen10 = New DevExpress.XtraEditors.TextEdit()
        Me.Margen9 = New DevExpress.XtraEditors.TextEdit()
        Me.Margen8 = New DevExpress.XtraEditors.TextEdit()
        Me.Margen1 = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.CosteoPV1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CosteoPV2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CosteoPV3TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CosteoPV4TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CosteoPV5TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CosteoPV6TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CosteoPV7TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CosteoPV8TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CosteoPV9TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup17 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForCosteoPV1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCosteoPV2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCosteoPV3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCosteoPV4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCosteoPV5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCosteoPV6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCosteoPV7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCosteoPV8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCosteoPV9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.Status = New DevExpress.XtraBars.BarStaticItem()
        Me.MarcaButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.PTasaIEPSComprasTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForPTasaIEPSCompras = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TabbedControlGroup2 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.LayoutControlGroup15 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForPPrecioVenta2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCantidadPPrecioVenta2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPPrecioVenta3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCantidadPPrecioVenta3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPPrecioVenta4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCantidadPPrecioVenta4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPPrecioVenta5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPPrecioVenta6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPPrecioVenta7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPPrecioVenta8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCantidadPPrecioVenta5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCantidadPPrecioVenta8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCantidadPPrecioVenta6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCantidadPPrecioVenta7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCantidadPPrecioVenta9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPPrecioVenta9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCantidadPPrecioVenta10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPPrecioVenta10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TipoControlLoteTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Especial1CantidadPPrecioVenta2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Especial1CantidadPPrecioVenta3TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Especial1CantidadPPrecioVenta4TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Especial1CantidadPPrecioVenta5TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Especial1CantidadPPrecioVenta6TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Especial1CantidadPPrecioVenta7TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Especial1CantidadPPrecioVenta8TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Especial1CantidadPPrecioVenta9TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Especial1CantidadPPrecioVenta10TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForTipoControlLote = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup18 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForEspecial1PPrecioVenta1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEspecial1PPrecioVenta2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEspecial1PPrecioVenta3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEspecial1PPrecioVenta4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEspecial1PPrecioVenta5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEspecial1PPrecioVenta6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEspecial1PPrecioVenta7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEspecial1PPrecioVenta8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEspecial1PPrecioVenta9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEspecial1PPrecioVenta10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEspecial1CantidadPPrecioVenta2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEspecial1CantidadPPrecioVenta3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEspecial1CantidadPPrecioVenta4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEspecial1CantidadPPrecioVenta5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEspecial1CantidadPPrecioVenta6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEspecial1CantidadPPrecioVenta7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEspecial1CantidadPPrecioVenta8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEspecial1CantidadPPrecioVenta9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEspecial1CantidadPPrecioVenta10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.Especial1PPrecioVenta1ButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.Especial1PPrecioVenta2ButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.Especial1PPrecioVenta3ButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.Especial1PPrecioVenta4ButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.Especial1PPrecioVenta5ButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.Especial1PPrecioVenta6ButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.Especial1PPrecioVenta7ButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.Especial1PPrecioVenta8ButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.Especial1PPrecioVenta9ButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.Especial1PPrecioVenta10ButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.TipoMayoreoComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TipoMayoreoEspecial1ComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ItemForTipoMayoreo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTipoMayoreoEspecial1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.GrupoLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlGroup19 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.PPrecioCostoCalcEdit = New DevExpress.XtraEditors.CalcEdit()
        Me.Equivalente1UnidadCalcEdit = New DevExpress.XtraEditors.CalcEdit()
        Me.Equivalente2UnidadCalcEdit = New DevExpress.XtraEditors.CalcEdit()
        Me.LayoutControlGroup20 = New DevExpress.XtraLayout.LayoutControlGroup()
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
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'Status
        '
        Me.Status.Caption = "Status"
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
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.Status, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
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
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.Status})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7})
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Controls.Add(Me.NombreProductoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDTipoProdLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PPrecioVenta1ButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PPrecioVenta2ButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PPrecioVenta3ButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PPrecioVenta4ButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PPrecioVenta5ButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.DescuentoMaxTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PTasaIVATextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PTasaIEPSTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.InventariableRadioGroup)
        Me.DataLayoutControl1.Controls.Add(Me.NParteTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NSerieTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ModeloTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.VersionTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SKUTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PlacasTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ECOTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.MotorSerieTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaCompraDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AnaquelTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Anaquel_NivelTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Categoria2TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaBajaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CodigoBarraTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PorcGananciaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NValor1TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NValor2TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CuentaAlmacenTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CuentaCostoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CuentaDepreciacionTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CuentaIngresosTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CuentaDescuentoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NValor3TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NValor4TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NValor5TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NValor6TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Campo1TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Campo2TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Campo3TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Campo4TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Campo5TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Campo6TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PresentacionUnidadTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Equivalente1PresentacionTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Equivalente2PresentacionTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ClaseTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CodigoBarraAutoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Web_MostrarCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Web_OfertaCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SAT_ClaveProductoButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SAT_ClaveUnidadButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CodigoBarraAuto2TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.EstadoProductoComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.MonedaBaseComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ClaseSistemaComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PFactorMonederoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PrecioPublicoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PresentacionComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Categoria1LookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ColorLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TallaLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SATPesoBrutoKGTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SATPesoNetoKGTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ETNumPermisoSCTTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ETAseguraRespCivilTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ETPolizaRespCivilTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ETAseguraCargaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ETPolizaCargaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ETPrimaSeguroTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CantidadPPrecioVenta2TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CantidadPPrecioVenta3TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CantidadPPrecioVenta4TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CantidadPPrecioVenta5TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CantidadPPrecioVenta6TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CantidadPPrecioVenta7TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CantidadPPrecioVenta8TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CantidadPPrecioVenta9TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CantidadPPrecioVenta10TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PPrecioVenta6ButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PPrecioVenta7ButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PPrecioVenta8ButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PPrecioVenta9ButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PPrecioVenta10ButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDProductoButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ETConfigVehicularLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ETPermSCTLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ETRemolqueTipoComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ETRemolquePlacasTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ETRemolqueTipo2ComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ETRemolquePlacas2TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SATObjetoImpuestoRadioGroup)
        Me.DataLayoutControl1.Controls.Add(Me.Margen6)
        Me.DataLayoutControl1.Controls.Add(Me.Margen5)
        Me.DataLayoutControl1.Controls.Add(Me.Margen4)
        Me.DataLayoutControl1.Controls.Add(Me.Margen3)
        Me.DataLayoutControl1.Controls.Add(Me.Margen2)
        Me.DataLayoutControl1.Controls.Add(Me.Margen7)
        Me.DataLayoutControl1.Controls.Add(Me.Margen10)
        Me.DataLayoutControl1.Controls.Add(Me.Margen9)
        Me.DataLayoutControl1.Controls.Add(Me.Margen8)
        Me.DataLayoutControl1.Controls.Add(Me.Margen1)
        Me.DataLayoutControl1.Controls.Add(Me.CosteoPV1TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CosteoPV2TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CosteoPV3TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CosteoPV4TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CosteoPV5TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CosteoPV6TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CosteoPV7TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CosteoPV8TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CosteoPV9TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.MarcaButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PTasaIEPSComprasTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TipoControlLoteTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Especial1CantidadPPrecioVenta2TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Especial1CantidadPPrecioVenta3TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Especial1CantidadPPrecioVenta4TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Especial1CantidadPPrecioVenta5TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Especial1CantidadPPrecioVenta6TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Especial1CantidadPPrecioVenta7TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Especial1CantidadPPrecioVenta8TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Especial1CantidadPPrecioVenta9TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Especial1CantidadPPrecioVenta10TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Especial1PPrecioVenta1ButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Especial1PPrecioVenta2ButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Especial1PPrecioVenta3ButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Especial1PPrecioVenta4ButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Especial1PPrecioVenta5ButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Especial1PPrecioVenta6ButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Especial1PPrecioVenta7ButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Especial1PPrecioVenta8ButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Especial1PPrecioVenta9ButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Especial1PPrecioVenta10ButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TipoMayoreoComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TipoMayoreoEspecial1ComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ComboBoxEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.GrupoLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PPrecioCostoCalcEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Equivalente1UnidadCalcEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Equivalente2UnidadCalcEdit)
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForNombreProducto, Me.ItemForIDTipoProd, Me.ItemForPPrecioVenta1, Me.ItemForPPrecioVenta2, Me.ItemForPPrecioVenta3, Me.ItemForPPrecioVenta4, Me.ItemForPPrecioVenta5, Me.ItemForDescuentoMax, Me.ItemForPTasaIVA, Me.ItemForPTasaIEPS, Me.ItemForInventariable, Me.ItemForNParte, Me.ItemForNSerie, Me.ItemForModelo, Me.ItemForVersion, Me.ItemForSKU, Me.ItemForPlacas, Me.ItemForECO, Me.ItemForMotorSerie, Me.ItemForFechaCompra, Me.ItemForAnaquel, Me.ItemForAnaquel_Nivel, Me.ItemForCategoria2, Me.ItemForFechaBaja, Me.ItemForCodigoBarra, Me.ItemForPorcGanancia, Me.ItemForNValor1, Me.ItemForNValor2, Me.ItemForCuentaAlmacen, Me.ItemForCuentaCosto, Me.ItemForCuentaDepreciacion, Me.ItemForCuentaIngresos, Me.ItemForCuentaDescuento, Me.ItemForNValor3, Me.ItemForNValor4, Me.ItemForNValor5, Me.ItemForNValor6, Me.ItemForCampo1, Me.ItemForCampo2, Me.ItemForCampo3, Me.ItemForCampo4, Me.ItemForCampo5, Me.ItemForCampo6, Me.ItemForPresentacionUnidad, Me.ItemForEquivalente1Presentacion, Me.ItemForEquivalente2Presentacion, Me.ItemForClase, Me.ItemForCodigoBarraAuto, Me.ItemForWeb_Mostrar, Me.ItemForWeb_Oferta, Me.ItemForSAT_ClaveProducto, Me.ItemForSAT_ClaveUnidad, Me.ItemForCodigoBarraAuto2, Me.ItemForEstadoProducto, Me.ItemForMonedaBase, Me.ItemForClaseSistema, Me.ItemForPFactorMonedero, Me.ItemForPrecioPublico, Me.ItemForPresentacion, Me.ItemForCategoria1, Me.ItemForColor, Me.ItemForTalla, Me.ItemForSATPesoBrutoKG, Me.ItemForSATPesoNetoKG, Me.ItemForETNumPermisoSCT, Me.ItemForETAseguraRespCivil, Me.ItemForETPolizaRespCivil, Me.ItemForETAseguraCarga, Me.ItemForETPolizaCarga, Me.ItemForETPrimaSeguro, Me.ItemForCantidadPPrecioVenta2, Me.ItemForCantidadPPrecioVenta3, Me.ItemForCantidadPPrecioVenta4, Me.ItemForCantidadPPrecioVenta5, Me.ItemForCantidadPPrecioVenta6, Me.ItemForCantidadPPrecioVenta7, Me.ItemForCantidadPPrecioVenta8, Me.ItemForCantidadPPrecioVenta9, Me.ItemForCantidadPPrecioVenta10, Me.ItemForPPrecioVenta6, Me.ItemForPPrecioVenta7, Me.ItemForPPrecioVenta8, Me.ItemForPPrecioVenta9, Me.ItemForPPrecioVenta10, Me.ItemForIDProducto, Me.ItemForETConfigVehicular, Me.ItemForETPermSCT, Me.ItemForETRemolqueTipo, Me.ItemForETRemolquePlacas, Me.ItemForETRemolqueTipo2, Me.ItemForETRemolquePlacas2, Me.ItemForSATObjetoImpuesto, Me.LayoutControlItem10, Me.LayoutControlItem1, Me.LayoutControlItem3, Me.LayoutControlItem2, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem8, Me.LayoutControlItem7, Me.LayoutControlItem9, Me.ItemForCosteoPV1, Me.ItemForCosteoPV2, Me.ItemForCosteoPV3, Me.ItemForCosteoPV4, Me.ItemForCosteoPV5, Me.ItemForCosteoPV6, Me.ItemForCosteoPV7, Me.ItemForCosteoPV8, Me.ItemForCosteoPV9, Me.ItemForMarca, Me.ItemForPTasaIEPSCompras, Me.ItemForTipoControlLote, Me.ItemForEspecial1CantidadPPrecioVenta2, Me.ItemForEspecial1CantidadPPrecioVenta3, Me.ItemForEspecial1CantidadPPrecioVenta4, Me.ItemForEspecial1CantidadPPrecioVenta5, Me.ItemForEspecial1CantidadPPrecioVenta6, Me.ItemForEspecial1CantidadPPrecioVenta7, Me.ItemForEspecial1CantidadPPrecioVenta8, Me.ItemForEspecial1CantidadPPrecioVenta9, Me.ItemForEspecial1CantidadPPrecioVenta10, Me.ItemForEspecial1PPrecioVenta1, Me.ItemForEspecial1PPrecioVenta2, Me.ItemForEspecial1PPrecioVenta3, Me.ItemForEspecial1PPrecioVenta4, Me.ItemForEspecial1PPrecioVenta5, Me.ItemForEspecial1PPrecioVenta6, Me.ItemForEspecial1PPrecioVenta7, Me.ItemForEspecial1PPrecioVenta8, Me.ItemForEspecial1PPrecioVenta9, Me.ItemForEspecial1PPrecioVenta10, Me.ItemForTipoMayoreo, Me.ItemForTipoMayoreoEspecial1, Me.LayoutControlItem11, Me.ItemForGrupo, Me.ItemForPPrecioCosto, Me.ItemForEquivalente1Unidad, Me.ItemForEquivalente2Unidad})
        Me.ItemForNombreProducto.Control = Me.NombreProductoTextEdit
        Me.ItemForNombreProducto.Location = New System.Drawing.Point(0, 0)
        Me.ItemForNombreProducto.Name = "ItemForNombreProducto"
        Me.ItemForNombreProducto.Text = "NombreProducto"
        Me.ItemForIDTipoProd.Control = Me.IDTipoProdLookUpEdit
        Me.ItemForIDTipoProd.Location = New System.Drawing.Point(0, 24)
        Me.ItemForIDTipoProd.Name = "ItemForIDTipoProd"
        Me.ItemForIDTipoProd.Text = "IDTipoProd"
        Me.ItemForPPrecioVenta1.Control = Me.PPrecioVenta1ButtonEdit
        Me.ItemForPPrecioVenta1.Location = New System.Drawing.Point(0, 48)
        Me.ItemForPPrecioVenta1.Name = "ItemForPPrecioVenta1"
        Me.ItemForPPrecioVenta1.Text = "PPrecioVenta1"
        Me.ItemForPPrecioVenta2.Control = Me.PPrecioVenta2ButtonEdit
        Me.ItemForPPrecioVenta2.Location = New System.Drawing.Point(0, 72)
        Me.ItemForPPrecioVenta2.Name = "ItemForPPrecioVenta2"
        Me.ItemForPPrecioVenta2.Text = "PPrecioVenta2"
        Me.ItemForPPrecioVenta3.Control = Me.PPrecioVenta3ButtonEdit
        Me.ItemForPPrecioVenta3.Location = New System.Drawing.Point(0, 96)
        Me.ItemForPPrecioVenta3.Name = "ItemForPPrecioVenta3"
        Me.ItemForPPrecioVenta3.Text = "PPrecioVenta3"
        Me.ItemForPPrecioVenta4.Control = Me.PPrecioVenta4ButtonEdit
        Me.ItemForPPrecioVenta4.Location = New System.Drawing.Point(0, 120)
        Me.ItemForPPrecioVenta4.Name = "ItemForPPrecioVenta4"
        Me.ItemForPPrecioVenta4.Text = "PPrecioVenta4"
        Me.ItemForPPrecioVenta5.Control = Me.PPrecioVenta5ButtonEdit
        Me.ItemForPPrecioVenta5.Location = New System.Drawing.Point(0, 144)
        Me.ItemForPPrecioVenta5.Name = "ItemForPPrecioVenta5"
        Me.ItemForPPrecioVenta5.Text = "PPrecioVenta5"
        Me.ItemForDescuentoMax.Control = Me.DescuentoMaxTextEdit
        Me.ItemForDescuentoMax.Location = New System.Drawing.Point(0, 168)
        Me.ItemForDescuentoMax.Name = "ItemForDescuentoMax"
        Me.ItemForDescuentoMax.Text = "DescuentoMax"
        Me.ItemForPTasaIVA.Control = Me.PTasaIVATextEdit
        Me.ItemForPTasaIVA.Location = New System.Drawing.Point(0, 192)
        Me.ItemForPTasaIVA.Name = "ItemForPTasaIVA"
        Me.ItemForPTasaIVA.Text = "PTasaIVA"
        Me.ItemForPTasaIEPS.Control = Me.PTasaIEPSTextEdit
        Me.ItemForPTasaIEPS.Location = New System.Drawing.Point(0, 216)
        Me.ItemForPTasaIEPS.Name = "ItemForPTasaIEPS"
        Me.ItemForPTasaIEPS.Text = "PTasaIEPS"
        Me.ItemForInventariable.Control = Me.InventariableRadioGroup
        Me.ItemForInventariable.Location = New System.Drawing.Point(0, 240)
        Me.ItemForInventariable.Name = "ItemForInventariable"
        Me.ItemForInventariable.Text = "Inventariable"
        Me.ItemForNParte.Control = Me.NParteTextEdit
        Me.ItemForNParte.Location = New System.Drawing.Point(0, 264)
        Me.ItemForNParte.Name = "ItemForNParte"
        Me.ItemForNParte.Text = "NParte"
        Me.ItemForNSerie.Control = Me.NSerieTextEdit
        Me.ItemForNSerie.Location = New System.Drawing.Point(0, 288)
        Me.ItemForNSerie.Name = "ItemForNSerie"
        Me.ItemForNSerie.Text = "NSerie"
        Me.ItemForModelo.Control = Me.ModeloTextEdit
        Me.ItemForModelo.Location = New System.Drawing.Point(0, 312)
        Me.ItemForModelo.Name = "ItemForModelo"
        Me.ItemForModelo.Text = "Modelo"
        Me.ItemForVersion.Control = Me.VersionTextEdit
        Me.ItemForVersion.Location = New System.Drawing.Point(0, 336)
        Me.ItemForVersion.Name = "ItemForVersion"
        Me.ItemForVersion.Text = "Version"
        Me.ItemForSKU.Control = Me.SKUTextEdit
        Me.ItemForSKU.Location = New System.Drawing.Point(0, 360)
        Me.ItemForSKU.Name = "ItemForSKU"
        Me.ItemForSKU.Text = "SKU"
        Me.ItemForPlacas.Control = Me.PlacasTextEdit
        Me.ItemForPlacas.Location = New System.Drawing.Point(0, 384)
        Me.ItemForPlacas.Name = "ItemForPlacas"
        Me.ItemForPlacas.Text = "Placas"
        Me.ItemForECO.Control = Me.ECOTextEdit
        Me.ItemForECO.Location = New System.Drawing.Point(0, 408)
        Me.ItemForECO.Name = "ItemForECO"
        Me.ItemForECO.Text = "ECO"
        Me.ItemForMotorSerie.Control = Me.MotorSerieTextEdit
        Me.ItemForMotorSerie.Location = New System.Drawing.Point(0, 432)
        Me.ItemForMotorSerie.Name = "ItemForMotorSerie"
        Me.ItemForMotorSerie.Text = "MotorSerie"
        Me.ItemForFechaCompra.Control = Me.FechaCompraDateEdit
        Me.ItemForFechaCompra.Location = New System.Drawing.Point(0, 456)
        Me.ItemForFechaCompra.Name = "ItemForFechaCompra"
        Me.ItemForFechaCompra.Text = "FechaCompra"
        Me.ItemForAnaquel.Control = Me.AnaquelTextEdit
        Me.ItemForAnaquel.Location = New System.Drawing.Point(0, 480)
        Me.ItemForAnaquel.Name = "ItemForAnaquel"
        Me.ItemForAnaquel.Text = "Anaquel"
        Me.ItemForAnaquel_Nivel.Control = Me.Anaquel_NivelTextEdit
        Me.ItemForAnaquel_Nivel.Location = New System.Drawing.Point(0, 504)
        Me.ItemForAnaquel_Nivel.Name = "ItemForAnaquel_Nivel"
        Me.ItemForAnaquel_Nivel.Text = "Anaquel_Nivel"
        Me.ItemForCategoria2.Control = Me.Categoria2TextEdit
        Me.ItemForCategoria2.Location = New System.Drawing.Point(0, 528)
        Me.ItemForCategoria2.Name = "ItemForCategoria2"
        Me.ItemForCategoria2.Text = "Categoria2"
        Me.ItemForFechaBaja.Control = Me.FechaBajaDateEdit
        Me.ItemForFechaBaja.Location = New System.Drawing.Point(0, 552)
        Me.ItemForFechaBaja.Name = "ItemForFechaBaja"
        Me.ItemForFechaBaja.Text = "FechaBaja"
        Me.ItemForCodigoBarra.Control = Me.CodigoBarraTextEdit
        Me.ItemForCodigoBarra.Location = New System.Drawing.Point(0, 576)
        Me.ItemForCodigoBarra.Name = "ItemForCodigoBarra"
        Me.ItemForCodigoBarra.Text = "CodigoBarra"
        Me.ItemForPorcGanancia.Control = Me.PorcGananciaTextEdit
        Me.ItemForPorcGanancia.Location = New System.Drawing.Point(0, 600)
        Me.ItemForPorcGanancia.Name = "ItemForPorcGanancia"
        Me.ItemForPorcGanancia.Text = "PorcGanancia"
        Me.ItemForNValor1.Control = Me.NValor1TextEdit
        Me.ItemForNValor1.Location = New System.Drawing.Point(0, 624)
        Me.ItemForNValor1.Name = "ItemForNValor1"
        Me.ItemForNValor1.Text = "NValor1"
        Me.ItemForNValor2.Control = Me.NValor2TextEdit
        Me.ItemForNValor2.Location = New System.Drawing.Point(0, 648)
        Me.ItemForNValor2.Name = "ItemForNValor2"
        Me.ItemForNValor2.Text = "NValor2"
        Me.ItemForCuentaAlmacen.Control = Me.CuentaAlmacenTextEdit
        Me.ItemForCuentaAlmacen.Location = New System.Drawing.Point(0, 672)
        Me.ItemForCuentaAlmacen.Name = "ItemForCuentaAlmacen"
        Me.ItemForCuentaAlmacen.Text = "CuentaAlmacen"
        Me.ItemForCuentaCosto.Control = Me.CuentaCostoTextEdit
        Me.ItemForCuentaCosto.Location = New System.Drawing.Point(0, 696)
        Me.ItemForCuentaCosto.Name = "ItemForCuentaCosto"
        Me.ItemForCuentaCosto.Text = "CuentaCosto"
        Me.ItemForCuentaDepreciacion.Control = Me.CuentaDepreciacionTextEdit
        Me.ItemForCuentaDepreciacion.Location = New System.Drawing.Point(0, 720)
        Me.ItemForCuentaDepreciacion.Name = "ItemForCuentaDepreciacion"
        Me.ItemForCuentaDepreciacion.Text = "CuentaDepreciacion"
        Me.ItemForCuentaIngresos.Control = Me.CuentaIngresosTextEdit
        Me.ItemForCuentaIngresos.Location = New System.Drawing.Point(0, 744)
        Me.ItemForCuentaIngresos.Name = "ItemForCuentaIngresos"
        Me.ItemForCuentaIngresos.Text = "CuentaIngresos"
        Me.ItemForCuentaDescuento.Control = Me.CuentaDescuentoTextEdit
        Me.ItemForCuentaDescuento.Location = New System.Drawing.Point(0, 768)
        Me.ItemForCuentaDescuento.Name = "ItemForCuentaDescuento"
        Me.ItemForCuentaDescuento.Text = "CuentaDescuento"
        Me.ItemForNValor3.Control = Me.NValor3TextEdit
        Me.ItemForNValor3.Location = New System.Drawing.Point(0, 792)
        Me.ItemForNValor3.Name = "ItemForNValor3"
        Me.ItemForNValor3.Text = "NValor3"
        Me.ItemForNValor4.Control = Me.NValor4TextEdit
        Me.ItemForNValor4.Location = New System.Drawing.Point(0, 816)
        Me.ItemForNValor4.Name = "ItemForNValor4"
        Me.ItemForNValor4.Text = "NValor4"
        Me.ItemForNValor5.Control = Me.NValor5TextEdit
        Me.ItemForNValor5.Location = New System.Drawing.Point(0, 840)
        Me.ItemForNValor5.Name = "ItemForNValor5"
        Me.ItemForNValor5.Text = "NValor5"
        Me.ItemForNValor6.Control = Me.NValor6TextEdit
        Me.ItemForNValor6.Location = New System.Drawing.Point(0, 864)
        Me.ItemForNValor6.Name = "ItemForNValor6"
        Me.ItemForNValor6.Text = "NValor6"
        Me.ItemForCampo1.Control = Me.Campo1TextEdit
        Me.ItemForCampo1.Location = New System.Drawing.Point(0, 888)
        Me.ItemForCampo1.Name = "ItemForCampo1"
        Me.ItemForCampo1.Text = "Campo1"
        Me.ItemForCampo2.Control = Me.Campo2TextEdit
        Me.ItemForCampo2.Location = New System.Drawing.Point(0, 912)
        Me.ItemForCampo2.Name = "ItemForCampo2"
        Me.ItemForCampo2.Text = "Campo2"
        Me.ItemForCampo3.Control = Me.Campo3TextEdit
        Me.ItemForCampo3.Location = New System.Drawing.Point(0, 936)
        Me.ItemForCampo3.Name = "ItemForCampo3"
        Me.ItemForCampo3.Text = "Campo3"
        Me.ItemForCampo4.Control = Me.Campo4TextEdit
        Me.ItemForCampo4.Location = New System.Drawing.Point(0, 960)
        Me.ItemForCampo4.Name = "ItemForCampo4"
        Me.ItemForCampo4.Text = "Campo4"
        Me.ItemForCampo5.Control = Me.Campo5TextEdit
        Me.ItemForCampo5.Location = New System.Drawing.Point(0, 984)
        Me.ItemForCampo5.Name = "ItemForCampo5"
        Me.ItemForCampo5.Text = "Campo5"
        Me.ItemForCampo6.Control = Me.Campo6TextEdit
        Me.ItemForCampo6.Location = New System.Drawing.Point(0, 1008)
        Me.ItemForCampo6.Name = "ItemForCampo6"
        Me.ItemForCampo6.Text = "Campo6"
        Me.ItemForPresentacionUnidad.Control = Me.PresentacionUnidadTextEdit
        Me.ItemForPresentacionUnidad.Location = New System.Drawing.Point(0, 1032)
        Me.ItemForPresentacionUnidad.Name = "ItemForPresentacionUnidad"
        Me.ItemForPresentacionUnidad.Text = "PresentacionUnidad"
        Me.ItemForEquivalente1Presentacion.Control = Me.Equivalente1PresentacionTextEdit
        Me.ItemForEquivalente1Presentacion.Location = New System.Drawing.Point(0, 1056)
        Me.ItemForEquivalente1Presentacion.Name = "ItemForEquivalente1Presentacion"
        Me.ItemForEquivalente1Presentacion.Text = "Equivalente1Presentacion"
        Me.ItemForEquivalente2Presentacion.Control = Me.Equivalente2PresentacionTextEdit
        Me.ItemForEquivalente2Presentacion.Location = New System.Drawing.Point(0, 1080)
        Me.ItemForEquivalente2Presentacion.Name = "ItemForEquivalente2Presentacion"
        Me.ItemForEquivalente2Presentacion.Text = "Equivalente2Presentacion"
        Me.ItemForClase.Control = Me.ClaseTextEdit
        Me.ItemForClase.Location = New System.Drawing.Point(0, 1104)
        Me.ItemForClase.Name = "ItemForClase"
        Me.ItemForClase.Text = "Clase"
        Me.ItemForCodigoBarraAuto.Control = Me.CodigoBarraAutoTextEdit
        Me.ItemForCodigoBarraAuto.Location = New System.Drawing.Point(0, 1128)
        Me.ItemForCodigoBarraAuto.Name = "ItemForCodigoBarraAuto"
        Me.ItemForCodigoBarraAuto.Text = "CodigoBarraAuto"
        Me.ItemForWeb_Mostrar.Control = Me.Web_MostrarCheckEdit
        Me.ItemForWeb_Mostrar.Location = New System.Drawing.Point(0, 1152)
        Me.ItemForWeb_Mostrar.Name = "ItemForWeb_Mostrar"
        Me.ItemForWeb_Mostrar.Text = "Web_Mostrar"
        Me.ItemForWeb_Oferta.Control = Me.Web_OfertaCheckEdit
        Me.ItemForWeb_Oferta.Location = New System.Drawing.Point(0, 1176)
        Me.ItemForWeb_Oferta.Name = "ItemForWeb_Oferta"
        Me.ItemForWeb_Oferta.Text = "Web_Oferta"
        Me.ItemForSAT_ClaveProducto.Control = Me.SAT_ClaveProductoButtonEdit
        Me.ItemForSAT_ClaveProducto.Location = New System.Drawing.Point(0, 1200)
        Me.ItemForSAT_ClaveProducto.Name = "ItemForSAT_ClaveProducto"
        Me.ItemForSAT_ClaveProducto.Text = "SAT_ClaveProducto"
        Me.ItemForSAT_ClaveUnidad.Control = Me.SAT_ClaveUnidadButtonEdit
        Me.ItemForSAT_ClaveUnidad.Location = New System.Drawing.Point(0, 1224)
        Me.ItemForSAT_ClaveUnidad.Name = "ItemForSAT_ClaveUnidad"
        Me.ItemForSAT_ClaveUnidad.Text = "SAT_ClaveUnidad"
        Me.ItemForCodigoBarraAuto2.Control = Me.CodigoBarraAuto2TextEdit
        Me.ItemForCodigoBarraAuto2.Location = New System.Drawing.Point(0, 1248)
        Me.ItemForCodigoBarraAuto2.Name = "ItemForCodigoBarraAuto2"
        Me.ItemForCodigoBarraAuto2.Text = "CodigoBarraAuto2"
        Me.ItemForEstadoProducto.Control = Me.EstadoProductoComboBoxEdit
        Me.ItemForEstadoProducto.Location = New System.Drawing.Point(0, 1272)
        Me.ItemForEstadoProducto.Name = "ItemForEstadoProducto"
        Me.ItemForEstadoProducto.Text = "EstadoProducto"
        Me.ItemForMonedaBase.Control = Me.MonedaBaseComboBoxEdit
        Me.ItemForMonedaBase.Location = New System.Drawing.Point(0, 1296)
        Me.ItemForMonedaBase.Name = "ItemForMonedaBase"
        Me.ItemForMonedaBase.Text = "MonedaBase"
        Me.ItemForClaseSistema.Control = Me.ClaseSistemaComboBoxEdit
        Me.ItemForClaseSistema.Location = New System.Drawing.Point(0, 1320)
        Me.ItemForClaseSistema.Name = "ItemForClaseSistema"
        Me.ItemForClaseSistema.Text = "ClaseSistema"
        Me.ItemForPFactorMonedero.Control = Me.PFactorMonederoTextEdit
        Me.ItemForPFactorMonedero.Location = New System.Drawing.Point(0, 1344)
        Me.ItemForPFactorMonedero.Name = "ItemForPFactorMonedero"
        Me.ItemForPFactorMonedero.Text = "PFactorMonedero"
        Me.ItemForPrecioPublico.Control = Me.PrecioPublicoTextEdit
        Me.ItemForPrecioPublico.Location = New System.Drawing.Point(0, 1368)
        Me.ItemForPrecioPublico.Name = "ItemForPrecioPublico"
        Me.ItemForPrecioPublico.Text = "PrecioPublico"
        Me.ItemForPresentacion.Control = Me.PresentacionComboBoxEdit
        Me.ItemForPresentacion.Location = New System.Drawing.Point(0, 1392)
        Me.ItemForPresentacion.Name = "ItemForPresentacion"
        Me.ItemForPresentacion.Text = "Presentacion"
        Me.ItemForCategoria1.Control = Me.Categoria1LookUpEdit
        Me.ItemForCategoria1.Location = New System.Drawing.Point(0, 1416)
        Me.ItemForCategoria1.Name = "ItemForCategoria1"
        Me.ItemForCategoria1.Text = "Categoria1"
        Me.ItemForColor.Control = Me.ColorLookUpEdit
        Me.ItemForColor.Location = New System.Drawing.Point(0, 1440)
        Me.ItemForColor.Name = "ItemForColor"
        Me.ItemForColor.Text = "Color"
        Me.ItemForTalla.Control = Me.TallaLookUpEdit
        Me.ItemForTalla.Location = New System.Drawing.Point(0, 1464)
        Me.ItemForTalla.Name = "ItemForTalla"
        Me.ItemForTalla.Text = "Talla"
        Me.ItemForSATPesoBrutoKG.Control = Me.SATPesoBrutoKGTextEdit
        Me.ItemForSATPesoBrutoKG.Location = New System.Drawing.Point(0, 1488)
        Me.ItemForSATPesoBrutoKG.Name = "ItemForSATPesoBrutoKG"
        Me.ItemForSATPesoBrutoKG.Text = "SATPesoBrutoKG"
        Me.ItemForSATPesoNetoKG.Control = Me.SATPesoNetoKGTextEdit
        Me.ItemForSATPesoNetoKG.Location = New System.Drawing.Point(0, 1512)
        Me.ItemForSATPesoNetoKG.Name = "ItemForSATPesoNetoKG"
        Me.ItemForSATPesoNetoKG.Text = "SATPesoNetoKG"
        Me.ItemForETNumPermisoSCT.Control = Me.ETNumPermisoSCTTextEdit
        Me.ItemForETNumPermisoSCT.Location = New System.Drawing.Point(0, 1536)
        Me.ItemForETNumPermisoSCT.Name = "ItemForETNumPermisoSCT"
        Me.ItemForETNumPermisoSCT.Text = "ETNumPermisoSCT"
        Me.ItemForETAseguraRespCivil.Control = Me.ETAseguraRespCivilTextEdit
        Me.ItemForETAseguraRespCivil.Location = New System.Drawing.Point(0, 1560)
        Me.ItemForETAseguraRespCivil.Name = "ItemForETAseguraRespCivil"
        Me.ItemForETAseguraRespCivil.Text = "ETAseguraRespCivil"
        Me.ItemForETPolizaRespCivil.Control = Me.ETPolizaRespCivilTextEdit
        Me.ItemForETPolizaRespCivil.Location = New System.Drawing.Point(0, 1584)
        Me.ItemForETPolizaRespCivil.Name = "ItemForETPolizaRespCivil"
        Me.ItemForETPolizaRespCivil.Text = "ETPolizaRespCivil"
        Me.ItemForETAseguraCarga.Control = Me.ETAseguraCargaTextEdit
        Me.ItemForETAseguraCarga.Location = New System.Drawing.Point(0, 1608)
        Me.ItemForETAseguraCarga.Name = "ItemForETAseguraCarga"
        Me.ItemForETAseguraCarga.Text = "ETAseguraCarga"
        Me.ItemForETPolizaCarga.Control = Me.ETPolizaCargaTextEdit
        Me.ItemForETPolizaCarga.Location = New System.Drawing.Point(0, 1632)
        Me.ItemForETPolizaCarga.Name = "ItemForETPolizaCarga"
        Me.ItemForETPolizaCarga.Text = "ETPolizaCarga"
        Me.ItemForETPrimaSeguro.Control = Me.ETPrimaSeguroTextEdit
        Me.ItemForETPrimaSeguro.Location = New System.Drawing.Point(0, 1656)
        Me.ItemForETPrimaSeguro.Name = "ItemForETPrimaSeguro"
        Me.ItemForETPrimaSeguro.Text = "ETPrimaSeguro"
        Me.ItemForCantidadPPrecioVenta2.Control = Me.CantidadPPrecioVenta2TextEdit
        Me.ItemForCantidadPPrecioVenta2.Location = New System.Drawing.Point(0, 1680)
        Me.ItemForCantidadPPrecioVenta2.Name = "ItemForCantidadPPrecioVenta2"
        Me.ItemForCantidadPPrecioVenta2.Text = "CantidadPPrecioVenta2"
        Me.ItemForCantidadPPrecioVenta3.Control = Me.CantidadPPrecioVenta3TextEdit
        Me.ItemForCantidadPPrecioVenta3.Location = New System.Drawing.Point(0, 1704)
        Me.ItemForCantidadPPrecioVenta3.Name = "ItemForCantidadPPrecioVenta3"
        Me.ItemForCantidadPPrecioVenta3.Text = "CantidadPPrecioVenta3"
        Me.ItemForCantidadPPrecioVenta4.Control = Me.CantidadPPrecioVenta4TextEdit
        Me.ItemForCantidadPPrecioVenta4.Location = New System.Drawing.Point(0, 1728)
        Me.ItemForCantidadPPrecioVenta4.Name = "ItemForCantidadPPrecioVenta4"
        Me.ItemForCantidadPPrecioVenta4.Text = "CantidadPPrecioVenta4"
        Me.ItemForCantidadPPrecioVenta5.Control = Me.CantidadPPrecioVenta5TextEdit
        Me.ItemForCantidadPPrecioVenta5.Location = New System.Drawing.Point(0, 1752)
        Me.ItemForCantidadPPrecioVenta5.Name = "ItemForCantidadPPrecioVenta5"
        Me.ItemForCantidadPPrecioVenta5.Text = "CantidadPPrecioVenta5"
        Me.ItemForCantidadPPrecioVenta6.Control = Me.CantidadPPrecioVenta6TextEdit
        Me.ItemForCantidadPPrecioVenta6.Location = New System.Drawing.Point(0, 1776)
        Me.ItemForCantidadPPrecioVenta6.Name = "ItemForCantidadPPrecioVenta6"
        Me.ItemForCantidadPPrecioVenta6.Text = "CantidadPPrecioVenta6"
        Me.ItemForCantidadPPrecioVenta7.Control = Me.CantidadPPrecioVenta7TextEdit
        Me.ItemForCantidadPPrecioVenta7.Location = New System.Drawing.Point(0, 1800)
        Me.ItemForCantidadPPrecioVenta7.Name = "ItemForCantidadPPrecioVenta7"
        Me.ItemForCantidadPPrecioVenta7.Text = "CantidadPPrecioVenta7"
        Me.ItemForCantidadPPrecioVenta8.Control = Me.CantidadPPrecioVenta8TextEdit
        Me.ItemForCantidadPPrecioVenta8.Location = New System.Drawing.Point(0, 1824)
        Me.ItemForCantidadPPrecioVenta8.Name = "ItemForCantidadPPrecioVenta8"
        Me.ItemForCantidadPPrecioVenta8.Text = "CantidadPPrecioVenta8"
        Me.ItemForCantidadPPrecioVenta9.Control = Me.CantidadPPrecioVenta9TextEdit
        Me.ItemForCantidadPPrecioVenta9.Location = New System.Drawing.Point(0, 1848)
        Me.ItemForCantidadPPrecioVenta9.Name = "ItemForCantidadPPrecioVenta9"
        Me.ItemForCantidadPPrecioVenta9.Text = "CantidadPPrecioVenta9"
        Me.ItemForCantidadPPrecioVenta10.Control = Me.CantidadPPrecioVenta10TextEdit
        Me.ItemForCantidadPPrecioVenta10.Location = New System.Drawing.Point(0, 1872)
        Me.ItemForCantidadPPrecioVenta10.Name = "ItemForCantidadPPrecioVenta10"
        Me.ItemForCantidadPPrecioVenta10.Text = "CantidadPPrecioVenta10"
        Me.ItemForPPrecioVenta6.Control = Me.PPrecioVenta6ButtonEdit
        Me.ItemForPPrecioVenta6.Location = New System.Drawing.Point(0, 1896)
        Me.ItemForPPrecioVenta6.Name = "ItemForPPrecioVenta6"
        Me.ItemForPPrecioVenta6.Text = "PPrecioVenta6"
        Me.ItemForPPrecioVenta7.Control = Me.PPrecioVenta7ButtonEdit
        Me.ItemForPPrecioVenta7.Location = New System.Drawing.Point(0, 1920)
        Me.ItemForPPrecioVenta7.Name = "ItemForPPrecioVenta7"
        Me.ItemForPPrecioVenta7.Text = "PPrecioVenta7"
        Me.ItemForPPrecioVenta8.Control = Me.PPrecioVenta8ButtonEdit
        Me.ItemForPPrecioVenta8.Location = New System.Drawing.Point(0, 1944)
        Me.ItemForPPrecioVenta8.Name = "ItemForPPrecioVenta8"
        Me.ItemForPPrecioVenta8.Text = "PPrecioVenta8"
        Me.ItemForPPrecioVenta9.Control = Me.PPrecioVenta9ButtonEdit
        Me.ItemForPPrecioVenta9.Location = New System.Drawing.Point(0, 1968)
        Me.ItemForPPrecioVenta9.Name = "ItemForPPrecioVenta9"
        Me.ItemForPPrecioVenta9.Text = "PPrecioVenta9"
        Me.ItemForPPrecioVenta10.Control = Me.PPrecioVenta10ButtonEdit
        Me.ItemForPPrecioVenta10.Location = New System.Drawing.Point(0, 1992)
        Me.ItemForPPrecioVenta10.Name = "ItemForPPrecioVenta10"
        Me.ItemForPPrecioVenta10.Text = "PPrecioVenta10"
        Me.ItemForIDProducto.Control = Me.IDProductoButtonEdit
        Me.ItemForIDProducto.Location = New System.Drawing.Point(0, 2016)
        Me.ItemForIDProducto.Name = "ItemForIDProducto"
        Me.ItemForIDProducto.Text = "IDProducto"
        Me.ItemForETConfigVehicular.Control = Me.ETConfigVehicularLookUpEdit
        Me.ItemForETConfigVehicular.Location = New System.Drawing.Point(0, 2040)
        Me.ItemForETConfigVehicular.Name = "ItemForETConfigVehicular"
        Me.ItemForETConfigVehicular.Text = "ETConfigVehicular"
        Me.ItemForETPermSCT.Control = Me.ETPermSCTLookUpEdit
        Me.ItemForETPermSCT.Location = New System.Drawing.Point(0, 2064)
        Me.ItemForETPermSCT.Name = "ItemForETPermSCT"
        Me.ItemForETPermSCT.Text = "ETPermSCT"
        Me.ItemForETRemolqueTipo.Control = Me.ETRemolqueTipoComboBoxEdit
        Me.ItemForETRemolqueTipo.Location = New System.Drawing.Point(0, 2088)
        Me.ItemForETRemolqueTipo.Name = "ItemForETRemolqueTipo"
        Me.ItemForETRemolqueTipo.Text = "ETRemolqueTipo"
        Me.ItemForETRemolquePlacas.Control = Me.ETRemolquePlacasTextEdit
        Me.ItemForETRemolquePlacas.Location = New System.Drawing.Point(0, 2112)
        Me.ItemForETRemolquePlacas.Name = "ItemForETRemolquePlacas"
        Me.ItemForETRemolquePlacas.Text = "ETRemolquePlacas"
        Me.ItemForETRemolqueTipo2.Control = Me.ETRemolqueTipo2ComboBoxEdit
        Me.ItemForETRemolqueTipo2.Location = New System.Drawing.Point(0, 2136)
        Me.ItemForETRemolqueTipo2.Name = "ItemForETRemolqueTipo2"
        Me.ItemForETRemolqueTipo2.Text = "ETRemolqueTipo2"
        Me.ItemForETRemolquePlacas2.Control = Me.ETRemolquePlacas2TextEdit
        Me.ItemForETRemolquePlacas2.Location = New System.Drawing.Point(0, 2160)
        Me.ItemForETRemolquePlacas2.Name = "ItemForETRemolquePlacas2"
        Me.ItemForETRemolquePlacas2.Text = "ETRemolquePlacas2"
        Me.ItemForSATObjetoImpuesto.Control = Me.SATObjetoImpuestoRadioGroup
        Me.ItemForSATObjetoImpuesto.Location = New System.Drawing.Point(0, 2184)
        Me.ItemForSATObjetoImpuesto.Name = "ItemForSATObjetoImpuesto"
        Me.ItemForSATObjetoImpuesto.Text = "SATObjetoImpuesto"
        Me.LayoutControlItem10.Control = Me.Margen6
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 2208)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Text = "Margen6"
        Me.LayoutControlItem1.Control = Me.Margen5
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 2232)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Text = "Margen5"
        Me.LayoutControlItem3.Control = Me.Margen4
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 2256)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Text = "Margen4"
        Me.LayoutControlItem2.Control = Me.Margen3
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 2280)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Text = "Margen3"
        Me.LayoutControlItem4.Control = Me.Margen2
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 2304)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Text = "Margen2"
        Me.LayoutControlItem5.Control = Me.Margen7
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 2328)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Text = "Margen7"
        Me.LayoutControlItem6.Control = Me.Margen10
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 2352)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Text = "Margen10"
        Me.LayoutControlItem8.Control = Me.Margen9
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 2376)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Text = "Margen9"
        Me.LayoutControlItem7.Control = Me.Margen8
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 2400)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Text = "Margen8"
        Me.LayoutControlItem9.Control = Me.Margen1
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 2424)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Text = "Margen1"
        Me.ItemForCosteoPV1.Control = Me.CosteoPV1TextEdit
        Me.ItemForCosteoPV1.Location = New System.Drawing.Point(0, 2448)
        Me.ItemForCosteoPV1.Name = "ItemForCosteoPV1"
        Me.ItemForCosteoPV1.Text = "CosteoPV1"
        Me.ItemForCosteoPV2.Control = Me.CosteoPV2TextEdit
        Me.ItemForCosteoPV2.Location = New System.Drawing.Point(0, 2472)
        Me.ItemForCosteoPV2.Name = "ItemForCosteoPV2"
        Me.ItemForCosteoPV2.Text = "CosteoPV2"
        Me.ItemForCosteoPV3.Control = Me.CosteoPV3TextEdit
        Me.ItemForCosteoPV3.Location = New System.Drawing.Point(0, 2496)
        Me.ItemForCosteoPV3.Name = "ItemForCosteoPV3"
        Me.ItemForCosteoPV3.Text = "CosteoPV3"
        Me.ItemForCosteoPV4.Control = Me.CosteoPV4TextEdit
        Me.ItemForCosteoPV4.Location = New System.Drawing.Point(0, 2520)
        Me.ItemForCosteoPV4.Name = "ItemForCosteoPV4"
        Me.ItemForCosteoPV4.Text = "CosteoPV4"
        Me.ItemForCosteoPV5.Control = Me.CosteoPV5TextEdit
        Me.ItemForCosteoPV5.Location = New System.Drawing.Point(0, 2544)
        Me.ItemForCosteoPV5.Name = "ItemForCosteoPV5"
        Me.ItemForCosteoPV5.Text = "CosteoPV5"
        Me.ItemForCosteoPV6.Control = Me.CosteoPV6TextEdit
        Me.ItemForCosteoPV6.Location = New System.Drawing.Point(0, 2568)
        Me.ItemForCosteoPV6.Name = "ItemForCosteoPV6"
        Me.ItemForCosteoPV6.Text = "CosteoPV6"
        Me.ItemForCosteoPV7.Control = Me.CosteoPV7TextEdit
        Me.ItemForCosteoPV7.Location = New System.Drawing.Point(0, 2592)
        Me.ItemForCosteoPV7.Name = "ItemForCosteoPV7"
        Me.ItemForCosteoPV7.Text = "CosteoPV7"
        Me.ItemForCosteoPV8.Control = Me.CosteoPV8TextEdit
        Me.ItemForCosteoPV8.Location = New System.Drawing.Point(0, 2616)
        Me.ItemForCosteoPV8.Name = "ItemForCosteoPV8"
        Me.ItemForCosteoPV8.Text = "CosteoPV8"
        Me.ItemForCosteoPV9.Control = Me.CosteoPV9TextEdit
        Me.ItemForCosteoPV9.Location = New System.Drawing.Point(0, 2640)
        Me.ItemForCosteoPV9.Name = "ItemForCosteoPV9"
        Me.ItemForCosteoPV9.Text = "CosteoPV9"
        Me.ItemForMarca.Control = Me.MarcaButtonEdit
        Me.ItemForMarca.Location = New System.Drawing.Point(0, 2664)
        Me.ItemForMarca.Name = "ItemForMarca"
        Me.ItemForMarca.Text = "Marca"
        Me.ItemForPTasaIEPSCompras.Control = Me.PTasaIEPSComprasTextEdit
        Me.ItemForPTasaIEPSCompras.Location = New System.Drawing.Point(0, 2688)
        Me.ItemForPTasaIEPSCompras.Name = "ItemForPTasaIEPSCompras"
        Me.ItemForPTasaIEPSCompras.Text = "PTasaIEPSCompras"
        Me.ItemForTipoControlLote.Control = Me.TipoControlLoteTextEdit
        Me.ItemForTipoControlLote.Location = New System.Drawing.Point(0, 2712)
        Me.ItemForTipoControlLote.Name = "ItemForTipoControlLote"
        Me.ItemForTipoControlLote.Text = "TipoControlLote"
        Me.ItemForEspecial1CantidadPPrecioVenta2.Control = Me.Especial1CantidadPPrecioVenta2TextEdit
        Me.ItemForEspecial1CantidadPPrecioVenta2.Location = New System.Drawing.Point(0, 2736)
        Me.ItemForEspecial1CantidadPPrecioVenta2.Name = "ItemForEspecial1CantidadPPrecioVenta2"
        Me.ItemForEspecial1CantidadPPrecioVenta2.Text = "Especial1CantidadPPrecioVenta2"
        Me.ItemForEspecial1CantidadPPrecioVenta3.Control = Me.Especial1CantidadPPrecioVenta3TextEdit
        Me.ItemForEspecial1CantidadPPrecioVenta3.Location = New System.Drawing.Point(0, 2760)
        Me.ItemForEspecial1CantidadPPrecioVenta3.Name = "ItemForEspecial1CantidadPPrecioVenta3"
        Me.ItemForEspecial1CantidadPPrecioVenta3.Text = "Especial1CantidadPPrecioVenta3"
        Me.ItemForEspecial1CantidadPPrecioVenta4.Control = Me.Especial1CantidadPPrecioVenta4TextEdit
        Me.ItemForEspecial1CantidadPPrecioVenta4.Location = New System.Drawing.Point(0, 2784)
        Me.ItemForEspecial1CantidadPPrecioVenta4.Name = "ItemForEspecial1CantidadPPrecioVenta4"
        Me.ItemForEspecial1CantidadPPrecioVenta4.Text = "Especial1CantidadPPrecioVenta4"
        Me.ItemForEspecial1CantidadPPrecioVenta5.Control = Me.Especial1CantidadPPrecioVenta5TextEdit
        Me.ItemForEspecial1CantidadPPrecioVenta5.Location = New System.Drawing.Point(0, 2808)
        Me.ItemForEspecial1CantidadPPrecioVenta5.Name = "ItemForEspecial1CantidadPPrecioVenta5"
        Me.ItemForEspecial1CantidadPPrecioVenta5.Text = "Especial1CantidadPPrecioVenta5"
        Me.ItemForEspecial1CantidadPPrecioVenta6.Control = Me.Especial1CantidadPPrecioVenta6TextEdit
        Me.ItemForEspecial1CantidadPPrecioVenta6.Location = New System.Drawing.Point(0, 2832)
        Me.ItemForEspecial1CantidadPPrecioVenta6.Name = "ItemForEspecial1CantidadPPrecioVenta6"
        Me.ItemForEspecial1CantidadPPrecioVenta6.Text = "Especial1CantidadPPrecioVenta6"
        Me.ItemForEspecial1CantidadPPrecioVenta7.Control = Me.Especial1CantidadPPrecioVenta7TextEdit
        Me.ItemForEspecial1CantidadPPrecioVenta7.Location = New System.Drawing.Point(0, 2856)
        Me.ItemForEspecial1CantidadPPrecioVenta7.Name = "ItemForEspecial1CantidadPPrecioVenta7"
        Me.ItemForEspecial1CantidadPPrecioVenta7.Text = "Especial1CantidadPPrecioVenta7"
        Me.ItemForEspecial1CantidadPPrecioVenta8.Control = Me.Especial1CantidadPPrecioVenta8TextEdit
        Me.ItemForEspecial1CantidadPPrecioVenta8.Location = New System.Drawing.Point(0, 2880)
        Me.ItemForEspecial1CantidadPPrecioVenta8.Name = "ItemForEspecial1CantidadPPrecioVenta8"
        Me.ItemForEspecial1CantidadPPrecioVenta8.Text = "Especial1CantidadPPrecioVenta8"
        Me.ItemForEspecial1CantidadPPrecioVenta9.Control = Me.Especial1CantidadPPrecioVenta9TextEdit
        Me.ItemForEspecial1CantidadPPrecioVenta9.Location = New System.Drawing.Point(0, 2904)
        Me.ItemForEspecial1CantidadPPrecioVenta9.Name = "ItemForEspecial1CantidadPPrecioVenta9"
        Me.ItemForEspecial1CantidadPPrecioVenta9.Text = "Especial1CantidadPPrecioVenta9"
        Me.ItemForEspecial1CantidadPPrecioVenta10.Control = Me.Especial1CantidadPPrecioVenta10TextEdit
        Me.ItemForEspecial1CantidadPPrecioVenta10.Location = New System.Drawing.Point(0, 2928)
        Me.ItemForEspecial1CantidadPPrecioVenta10.Name = "ItemForEspecial1CantidadPPrecioVenta10"
        Me.ItemForEspecial1CantidadPPrecioVenta10.Text = "Especial1CantidadPPrecioVenta10"
        Me.ItemForEspecial1PPrecioVenta1.Control = Me.Especial1PPrecioVenta1ButtonEdit
        Me.ItemForEspecial1PPrecioVenta1.Location = New System.Drawing.Point(0, 2952)
        Me.ItemForEspecial1PPrecioVenta1.Name = "ItemForEspecial1PPrecioVenta1"
        Me.ItemForEspecial1PPrecioVenta1.Text = "Especial1PPrecioVenta1"
        Me.ItemForEspecial1PPrecioVenta2.Control = Me.Especial1PPrecioVenta2ButtonEdit
        Me.ItemForEspecial1PPrecioVenta2.Location = New System.Drawing.Point(0, 2976)
        Me.ItemForEspecial1PPrecioVenta2.Name = "ItemForEspecial1PPrecioVenta2"
        Me.ItemForEspecial1PPrecioVenta2.Text = "Especial1PPrecioVenta2"
        Me.ItemForEspecial1PPrecioVenta3.Control = Me.Especial1PPrecioVenta3ButtonEdit
        Me.ItemForEspecial1PPrecioVenta3.Location = New System.Drawing.Point(0, 3000)
        Me.ItemForEspecial1PPrecioVenta3.Name = "ItemForEspecial1PPrecioVenta3"
        Me.ItemForEspecial1PPrecioVenta3.Text = "Especial1PPrecioVenta3"
        Me.ItemForEspecial1PPrecioVenta4.Control = Me.Especial1PPrecioVenta4ButtonEdit
        Me.ItemForEspecial1PPrecioVenta4.Location = New System.Drawing.Point(0, 3024)
        Me.ItemForEspecial1PPrecioVenta4.Name = "ItemForEspecial1PPrecioVenta4"
        Me.ItemForEspecial1PPrecioVenta4.Text = "Especial1PPrecioVenta4"
        Me.ItemForEspecial1PPrecioVenta5.Control = Me.Especial1PPrecioVenta5ButtonEdit
        Me.ItemForEspecial1PPrecioVenta5.Location = New System.Drawing.Point(0, 3048)
        Me.ItemForEspecial1PPrecioVenta5.Name = "ItemForEspecial1PPrecioVenta5"
        Me.ItemForEspecial1PPrecioVenta5.Text = "Especial1PPrecioVenta5"
        Me.ItemForEspecial1PPrecioVenta6.Control = Me.Especial1PPrecioVenta6ButtonEdit
        Me.ItemForEspecial1PPrecioVenta6.Location = New System.Drawing.Point(0, 3072)
        Me.ItemForEspecial1PPrecioVenta6.Name = "ItemForEspecial1PPrecioVenta6"
        Me.ItemForEspecial1PPrecioVenta6.Text = "Especial1PPrecioVenta6"
        Me.ItemForEspecial1PPrecioVenta7.Control = Me.Especial1PPrecioVenta7ButtonEdit
        Me.ItemForEspecial1PPrecioVenta7.Location = New System.Drawing.Point(0, 3096)
        Me.ItemForEspecial1PPrecioVenta7.Name = "ItemForEspecial1PPrecioVenta7"
        Me.ItemForEspecial1PPrecioVenta7.Text = "Especial1PPrecioVenta7"
        Me.ItemForEspecial1PPrecioVenta8.Control = Me.Especial1PPrecioVenta8ButtonEdit
        Me.ItemForEspecial1PPrecioVenta8.Location = New System.Drawing.Point(0, 3120)
        Me.ItemForEspecial1PPrecioVenta8.Name = "ItemForEspecial1PPrecioVenta8"
        Me.ItemForEspecial1PPrecioVenta8.Text = "Especial1PPrecioVenta8"
        Me.ItemForEspecial1PPrecioVenta9.Control = Me.Especial1PPrecioVenta9ButtonEdit
        Me.ItemForEspecial1PPrecioVenta9.Location = New System.Drawing.Point(0, 3144)
        Me.ItemForEspecial1PPrecioVenta9.Name = "ItemForEspecial1PPrecioVenta9"
        Me.ItemForEspecial1PPrecioVenta9.Text = "Especial1PPrecioVenta9"
        Me.ItemForEspecial1PPrecioVenta10.Control = Me.Especial1PPrecioVenta10ButtonEdit
        Me.ItemForEspecial1PPrecioVenta10.Location = New System.Drawing.Point(0, 3168)
        Me.ItemForEspecial1PPrecioVenta10.Name = "ItemForEspecial1PPrecioVenta10"
        Me.ItemForEspecial1PPrecioVenta10.Text = "Especial1PPrecioVenta10"
        Me.ItemForTipoMayoreo.Control = Me.TipoMayoreoComboBoxEdit
        Me.ItemForTipoMayoreo.Location = New System.Drawing.Point(0, 3192)
        Me.ItemForTipoMayoreo.Name = "ItemForTipoMayoreo"
        Me.ItemForTipoMayoreo.Text = "TipoMayoreo"
        Me.ItemForTipoMayoreoEspecial1.Control = Me.TipoMayoreoEspecial1ComboBoxEdit
        Me.ItemForTipoMayoreoEspecial1.Location = New System.Drawing.Point(0, 3216)
        Me.ItemForTipoMayoreoEspecial1.Name = "ItemForTipoMayoreoEspecial1"
        Me.ItemForTipoMayoreoEspecial1.Text = "TipoMayoreoEspecial1"
        Me.LayoutControlItem11.Control = Me.ComboBoxEdit1
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 3240)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Text = "ComboBoxEdit1"
        Me.ItemForGrupo.Control = Me.GrupoLookUpEdit
        Me.ItemForGrupo.Location = New System.Drawing.Point(0, 3264)
        Me.ItemForGrupo.Name = "ItemForGrupo"
        Me.ItemForGrupo.Text = "Grupo"
        Me.ItemForPPrecioCosto.Control = Me.PPrecioCostoCalcEdit
        Me.ItemForPPrecioCosto.Location = New System.Drawing.Point(0, 3288)
        Me.ItemForPPrecioCosto.Name = "ItemForPPrecioCosto"
        Me.ItemForPPrecioCosto.Text = "PPrecioCosto"
        Me.ItemForEquivalente1Unidad.Control = Me.Equivalente1UnidadCalcEdit
        Me.ItemForEquivalente1Unidad.Location = New System.Drawing.Point(0, 3312)
        Me.ItemForEquivalente1Unidad.Name = "ItemForEquivalente1Unidad"
        Me.ItemForEquivalente1Unidad.Text = "Equivalente1Unidad"
        Me.ItemForEquivalente2Unidad.Control = Me.Equivalente2UnidadCalcEdit
        Me.ItemForEquivalente2Unidad.Location = New System.Drawing.Point(0, 3336)
        Me.ItemForEquivalente2Unidad.Name = "ItemForEquivalente2Unidad"
        Me.ItemForEquivalente2Unidad.Text = "Equivalente2Unidad"
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        Me.NombreProductoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "NombreProducto", True))
        Me.IDTipoProdLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "IDTipoProd", True))
        Me.PPrecioVenta1ButtonEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "PPrecioVenta1", True))
        Me.PPrecioVenta2ButtonEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "PPrecioVenta2", True))
        Me.PPrecioVenta3ButtonEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "PPrecioVenta3", True))
        Me.PPrecioVenta4ButtonEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "PPrecioVenta4", True))
        Me.PPrecioVenta5ButtonEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "PPrecioVenta5", True))
        Me.DescuentoMaxTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "DescuentoMax", True))
        Me.PTasaIVATextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "PTasaIVA", True))
        Me.PTasaIEPSTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "PTasaIEPS", True))
        Me.InventariableRadioGroup.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Inventariable", True))
        Me.NValor2TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "NValor2", True))
        Me.CuentaAlmacenTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "CuentaAlmacen", True))
        Me.CuentaCostoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "CuentaCosto", True))
        Me.CuentaDepreciacionTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "CuentaDepreciacion", True))
        Me.CuentaIngresosTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "CuentaIngresos", True))
        Me.CuentaDescuentoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "CuentaDescuento", True))
        Me.NValor3TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "NValor3", True))
        Me.NValor4TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "NValor4", True))
        Me.NValor5TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "NValor5", True))
        Me.NValor6TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "NValor6", True))
        Me.Campo1TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Campo1", True))
        Me.Campo2TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Campo2", True))
        Me.Campo3TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Campo3", True))
        Me.Campo4TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Campo4", True))
        Me.Campo5TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Campo5", True))
        Me.Campo6TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Campo6", True))
        Me.PresentacionUnidadTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "PresentacionUnidad", True))
        Me.Equivalente1PresentacionTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Equivalente1Presentacion", True))
        Me.Equivalente2PresentacionTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Equivalente2Presentacion", True))
        Me.ClaseTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Clase", True))
        Me.CodigoBarraAutoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "CodigoBarraAuto", True))
        Me.Web_MostrarCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Web_Mostrar", True))
        Me.Web_OfertaCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Web_Oferta", True))
        Me.SAT_ClaveProductoButtonEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "SAT_ClaveProducto", True))
        Me.SAT_ClaveUnidadButtonEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "SAT_ClaveUnidad", True))
        Me.CodigoBarraAuto2TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "CodigoBarraAuto2", True))
        Me.EstadoProductoComboBoxEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "EstadoProducto", True))
        Me.MonedaBaseComboBoxEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "MonedaBase", True))
        Me.ClaseSistemaComboBoxEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "ClaseSistema", True))
        Me.PFactorMonederoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "PFactorMonedero", True))
        Me.PrecioPublicoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "PrecioPublico", True))
        Me.PresentacionComboBoxEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Presentacion", True))
        Me.ColorLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Color", True))
        Me.TallaLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Talla", True))
        Me.SATPesoBrutoKGTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "SATPesoBrutoKG", True))
        Me.SATPesoNetoKGTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "SATPesoNetoKG", True))
        Me.ETNumPermisoSCTTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "ETNumPermisoSCT", True))
        Me.ETAseguraRespCivilTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "ETAseguraRespCivil", True))
        Me.ETPolizaRespCivilTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "ETPolizaRespCivil", True))
        Me.ETAseguraCargaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "ETAseguraCarga", True))
        Me.ETPolizaCargaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "ETPolizaCarga", True))
        Me.ETPrimaSeguroTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "ETPrimaSeguro", True))
        Me.CantidadPPrecioVenta2TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "CantidadPPrecioVenta2", True))
        Me.CantidadPPrecioVenta3TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "CantidadPPrecioVenta3", True))
        Me.CantidadPPrecioVenta4TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "CantidadPPrecioVenta4", True))
        Me.CantidadPPrecioVenta5TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "CantidadPPrecioVenta5", True))
        Me.CantidadPPrecioVenta6TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "CantidadPPrecioVenta6", True))
        Me.CantidadPPrecioVenta7TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "CantidadPPrecioVenta7", True))
        Me.CantidadPPrecioVenta8TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "CantidadPPrecioVenta8", True))
        Me.CantidadPPrecioVenta9TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "CantidadPPrecioVenta9", True))
        Me.CantidadPPrecioVenta10TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "CantidadPPrecioVenta10", True))
        Me.IDProductoButtonEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "IDProducto", True))
        Me.ETConfigVehicularLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "ETConfigVehicular", True))
        Me.ETPermSCTLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "ETPermSCT", True))
        Me.ETRemolqueTipoComboBoxEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "ETRemolqueTipo", True))
        Me.ETRemolquePlacasTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "ETRemolquePlacas", True))
        Me.ETRemolqueTipo2ComboBoxEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "ETRemolqueTipo2", True))
        Me.ETRemolquePlacas2TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "ETRemolquePlacas2", True))
        Me.SATObjetoImpuestoRadioGroup.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "SATObjetoImpuesto", True))
        Me.CosteoPV1TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "CosteoPV1", True))
        Me.CosteoPV2TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "CosteoPV2", True))
        Me.CosteoPV3TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "CosteoPV3", True))
        Me.CosteoPV4TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "CosteoPV4", True))
        Me.CosteoPV5TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "CosteoPV5", True))
        Me.CosteoPV6TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "CosteoPV6", True))
        Me.CosteoPV7TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "CosteoPV7", True))
        Me.CosteoPV8TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "CosteoPV8", True))
        Me.CosteoPV9TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "CosteoPV9", True))
        Me.PTasaIEPSComprasTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "PTasaIEPSCompras", True))
        Me.TipoControlLoteTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "TipoControlLote", True))
        Me.Especial1CantidadPPrecioVenta2TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Especial1CantidadPPrecioVenta2", True))
        Me.Especial1CantidadPPrecioVenta3TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Especial1CantidadPPrecioVenta3", True))
        Me.Especial1CantidadPPrecioVenta4TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Especial1CantidadPPrecioVenta4", True))
        Me.Especial1CantidadPPrecioVenta5TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Especial1CantidadPPrecioVenta5", True))
        Me.Especial1CantidadPPrecioVenta6TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Especial1CantidadPPrecioVenta6", True))
        Me.Especial1CantidadPPrecioVenta7TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Especial1CantidadPPrecioVenta7", True))
        Me.Especial1CantidadPPrecioVenta8TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Especial1CantidadPPrecioVenta8", True))
        Me.Especial1CantidadPPrecioVenta9TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Especial1CantidadPPrecioVenta9", True))
        Me.Especial1CantidadPPrecioVenta10TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Especial1CantidadPPrecioVenta10", True))
        Me.Especial1PPrecioVenta1ButtonEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Especial1PPrecioVenta1", True))
        Me.Especial1PPrecioVenta2ButtonEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Especial1PPrecioVenta2", True))
        Me.Especial1PPrecioVenta3ButtonEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Especial1PPrecioVenta3", True))
        Me.Especial1PPrecioVenta4ButtonEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Especial1PPrecioVenta4", True))
        Me.Especial1PPrecioVenta5ButtonEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Especial1PPrecioVenta5", True))
        Me.Especial1PPrecioVenta6ButtonEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Especial1PPrecioVenta6", True))
        Me.Especial1PPrecioVenta7ButtonEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Especial1PPrecioVenta7", True))
        Me.Especial1PPrecioVenta8ButtonEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Especial1PPrecioVenta8", True))
        Me.Especial1PPrecioVenta9ButtonEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Especial1PPrecioVenta9", True))
        Me.Especial1PPrecioVenta10ButtonEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Especial1PPrecioVenta10", True))
        Me.TipoMayoreoComboBoxEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "TipoMayoreo", True))
        Me.TipoMayoreoEspecial1ComboBoxEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "TipoMayoreoEspecial1", True))
        Me.GrupoLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Grupo", True))
        Me.PPrecioCostoCalcEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "PPrecioCosto", True))
        Me.Equivalente1UnidadCalcEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Equivalente1Unidad", True))
        Me.Equivalente2UnidadCalcEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "Equivalente2Unidad", True))
        Me.NombreProductoTextEdit.Name = "NombreProductoTextEdit"
        Me.IDTipoProdLookUpEdit.Name = "IDTipoProdLookUpEdit"
        Me.PPrecioVenta1ButtonEdit.Name = "PPrecioVenta1ButtonEdit"
        Me.PPrecioVenta2ButtonEdit.Name = "PPrecioVenta2ButtonEdit"
        Me.PPrecioVenta3ButtonEdit.Name = "PPrecioVenta3ButtonEdit"
        Me.PPrecioVenta4ButtonEdit.Name = "PPrecioVenta4ButtonEdit"
        Me.PPrecioVenta5ButtonEdit.Name = "PPrecioVenta5ButtonEdit"
        Me.DescuentoMaxTextEdit.Name = "DescuentoMaxTextEdit"
        Me.PTasaIVATextEdit.Name = "PTasaIVATextEdit"
        Me.PTasaIEPSTextEdit.Name = "PTasaIEPSTextEdit"
        Me.InventariableRadioGroup.Name = "InventariableRadioGroup"
        Me.NParteTextEdit.Name = "NParteTextEdit"
        Me.NSerieTextEdit.Name = "NSerieTextEdit"
        Me.ModeloTextEdit.Name = "ModeloTextEdit"
        Me.VersionTextEdit.Name = "VersionTextEdit"
        Me.SKUTextEdit.Name = "SKUTextEdit"
        Me.PlacasTextEdit.Name = "PlacasTextEdit"
        Me.ECOTextEdit.Name = "ECOTextEdit"
        Me.MotorSerieTextEdit.Name = "MotorSerieTextEdit"
        Me.FechaCompraDateEdit.Name = "FechaCompraDateEdit"
        Me.AnaquelTextEdit.Name = "AnaquelTextEdit"
        Me.Anaquel_NivelTextEdit.Name = "Anaquel_NivelTextEdit"
        Me.Categoria2TextEdit.Name = "Categoria2TextEdit"
        Me.FechaBajaDateEdit.Name = "FechaBajaDateEdit"
        Me.CodigoBarraTextEdit.Name = "CodigoBarraTextEdit"
        Me.PorcGananciaTextEdit.Name = "PorcGananciaTextEdit"
        Me.NValor1TextEdit.Name = "NValor1TextEdit"
        Me.NValor2TextEdit.Name = "NValor2TextEdit"
        Me.CuentaAlmacenTextEdit.Name = "CuentaAlmacenTextEdit"
        Me.CuentaCostoTextEdit.Name = "CuentaCostoTextEdit"
        Me.CuentaDepreciacionTextEdit.Name = "CuentaDepreciacionTextEdit"
        Me.CuentaIngresosTextEdit.Name = "CuentaIngresosTextEdit"
        Me.CuentaDescuentoTextEdit.Name = "CuentaDescuentoTextEdit"
        Me.NValor3TextEdit.Name = "NValor3TextEdit"
        Me.NValor4TextEdit.Name = "NValor4TextEdit"
        Me.NValor5TextEdit.Name = "NValor5TextEdit"
        Me.NValor6TextEdit.Name = "NValor6TextEdit"
        Me.Campo1TextEdit.Name = "Campo1TextEdit"
        Me.Campo2TextEdit.Name = "Campo2TextEdit"
        Me.Campo3TextEdit.Name = "Campo3TextEdit"
        Me.Campo4TextEdit.Name = "Campo4TextEdit"
        Me.Campo5TextEdit.Name = "Campo5TextEdit"
        Me.Campo6TextEdit.Name = "Campo6TextEdit"
        Me.PresentacionUnidadTextEdit.Name = "PresentacionUnidadTextEdit"
        Me.Equivalente1PresentacionTextEdit.Name = "Equivalente1PresentacionTextEdit"
        Me.Equivalente2PresentacionTextEdit.Name = "Equivalente2PresentacionTextEdit"
        Me.ClaseTextEdit.Name = "ClaseTextEdit"
        Me.CodigoBarraAutoTextEdit.Name = "CodigoBarraAutoTextEdit"
        Me.Web_MostrarCheckEdit.Name = "Web_MostrarCheckEdit"
        Me.Web_MostrarCheckEdit.Text = "Web_MostrarCheckEdit"
        Me.Web_OfertaCheckEdit.Name = "Web_OfertaCheckEdit"
        Me.Web_OfertaCheckEdit.Text = "Web_OfertaCheckEdit"
        Me.SAT_ClaveProductoButtonEdit.Name = "SAT_ClaveProductoButtonEdit"
        Me.SAT_ClaveUnidadButtonEdit.Name = "SAT_ClaveUnidadButtonEdit"
        Me.CodigoBarraAuto2TextEdit.Name = "CodigoBarraAuto2TextEdit"
        Me.EstadoProductoComboBoxEdit.Name = "EstadoProductoComboBoxEdit"
        Me.MonedaBaseComboBoxEdit.Name = "MonedaBaseComboBoxEdit"
        Me.ClaseSistemaComboBoxEdit.Name = "ClaseSistemaComboBoxEdit"
        Me.PFactorMonederoTextEdit.Name = "PFactorMonederoTextEdit"
        Me.PrecioPublicoTextEdit.Name = "PrecioPublicoTextEdit"
        Me.PresentacionComboBoxEdit.Name = "PresentacionComboBoxEdit"
        Me.Categoria1LookUpEdit.Name = "Categoria1LookUpEdit"
        Me.ColorLookUpEdit.Name = "ColorLookUpEdit"
        Me.TallaLookUpEdit.Name = "TallaLookUpEdit"
        Me.SATPesoBrutoKGTextEdit.Name = "SATPesoBrutoKGTextEdit"
        Me.SATPesoNetoKGTextEdit.Name = "SATPesoNetoKGTextEdit"
        Me.ETNumPermisoSCTTextEdit.Name = "ETNumPermisoSCTTextEdit"
        Me.ETAseguraRespCivilTextEdit.Name = "ETAseguraRespCivilTextEdit"
        Me.ETPolizaRespCivilTextEdit.Name = "ETPolizaRespCivilTextEdit"
        Me.ETAseguraCargaTextEdit.Name = "ETAseguraCargaTextEdit"
        Me.ETPolizaCargaTextEdit.Name = "ETPolizaCargaTextEdit"
        Me.ETPrimaSeguroTextEdit.Name = "ETPrimaSeguroTextEdit"
        Me.CantidadPPrecioVenta2TextEdit.Name = "CantidadPPrecioVenta2TextEdit"
        Me.CantidadPPrecioVenta3TextEdit.Name = "CantidadPPrecioVenta3TextEdit"
        Me.CantidadPPrecioVenta4TextEdit.Name = "CantidadPPrecioVenta4TextEdit"
        Me.CantidadPPrecioVenta5TextEdit.Name = "CantidadPPrecioVenta5TextEdit"
        Me.CantidadPPrecioVenta6TextEdit.Name = "CantidadPPrecioVenta6TextEdit"
        Me.CantidadPPrecioVenta7TextEdit.Name = "CantidadPPrecioVenta7TextEdit"
        Me.CantidadPPrecioVenta8TextEdit.Name = "CantidadPPrecioVenta8TextEdit"
        Me.CantidadPPrecioVenta9TextEdit.Name = "CantidadPPrecioVenta9TextEdit"
        Me.CantidadPPrecioVenta10TextEdit.Name = "CantidadPPrecioVenta10TextEdit"
        Me.PPrecioVenta6ButtonEdit.Name = "PPrecioVenta6ButtonEdit"
        Me.PPrecioVenta7ButtonEdit.Name = "PPrecioVenta7ButtonEdit"
        Me.PPrecioVenta8ButtonEdit.Name = "PPrecioVenta8ButtonEdit"
        Me.PPrecioVenta9ButtonEdit.Name = "PPrecioVenta9ButtonEdit"
        Me.PPrecioVenta10ButtonEdit.Name = "PPrecioVenta10ButtonEdit"
        Me.IDProductoButtonEdit.Name = "IDProductoButtonEdit"
        Me.ETConfigVehicularLookUpEdit.Name = "ETConfigVehicularLookUpEdit"
        Me.ETPermSCTLookUpEdit.Name = "ETPermSCTLookUpEdit"
        Me.ETRemolqueTipoComboBoxEdit.Name = "ETRemolqueTipoComboBoxEdit"
        Me.ETRemolquePlacasTextEdit.Name = "ETRemolquePlacasTextEdit"
        Me.ETRemolqueTipo2ComboBoxEdit.Name = "ETRemolqueTipo2ComboBoxEdit"
        Me.ETRemolquePlacas2TextEdit.Name = "ETRemolquePlacas2TextEdit"
        Me.SATObjetoImpuestoRadioGroup.Name = "SATObjetoImpuestoRadioGroup"
        Me.Margen6.Name = "Margen6"
        Me.Margen5.Name = "Margen5"
        Me.Margen4.Name = "Margen4"
        Me.Margen3.Name = "Margen3"
        Me.Margen2.Name = "Margen2"
        Me.Margen7.Name = "Margen7"
        Me.Margen10.Name = "Margen10"
        Me.Margen9.Name = "Margen9"
        Me.Margen8.Name = "Margen8"
        Me.Margen1.Name = "Margen1"
        Me.CosteoPV1TextEdit.Name = "CosteoPV1TextEdit"
        Me.CosteoPV2TextEdit.Name = "CosteoPV2TextEdit"
        Me.CosteoPV3TextEdit.Name = "CosteoPV3TextEdit"
        Me.CosteoPV4TextEdit.Name = "CosteoPV4TextEdit"
        Me.CosteoPV5TextEdit.Name = "CosteoPV5TextEdit"
        Me.CosteoPV6TextEdit.Name = "CosteoPV6TextEdit"
        Me.CosteoPV7TextEdit.Name = "CosteoPV7TextEdit"
        Me.CosteoPV8TextEdit.Name = "CosteoPV8TextEdit"
        Me.CosteoPV9TextEdit.Name = "CosteoPV9TextEdit"
        Me.MarcaButtonEdit.Name = "MarcaButtonEdit"
        Me.PTasaIEPSComprasTextEdit.Name = "PTasaIEPSComprasTextEdit"
        Me.TipoControlLoteTextEdit.Name = "TipoControlLoteTextEdit"
        Me.Especial1CantidadPPrecioVenta2TextEdit.Name = "Especial1CantidadPPrecioVenta2TextEdit"
        Me.Especial1CantidadPPrecioVenta3TextEdit.Name = "Especial1CantidadPPrecioVenta3TextEdit"
        Me.Especial1CantidadPPrecioVenta4TextEdit.Name = "Especial1CantidadPPrecioVenta4TextEdit"
        Me.Especial1CantidadPPrecioVenta5TextEdit.Name = "Especial1CantidadPPrecioVenta5TextEdit"
        Me.Especial1CantidadPPrecioVenta6TextEdit.Name = "Especial1CantidadPPrecioVenta6TextEdit"
        Me.Especial1CantidadPPrecioVenta7TextEdit.Name = "Especial1CantidadPPrecioVenta7TextEdit"
        Me.Especial1CantidadPPrecioVenta8TextEdit.Name = "Especial1CantidadPPrecioVenta8TextEdit"
        Me.Especial1CantidadPPrecioVenta9TextEdit.Name = "Especial1CantidadPPrecioVenta9TextEdit"
        Me.Especial1CantidadPPrecioVenta10TextEdit.Name = "Especial1CantidadPPrecioVenta10TextEdit"
        Me.Especial1PPrecioVenta1ButtonEdit.Name = "Especial1PPrecioVenta1ButtonEdit"
        Me.Especial1PPrecioVenta2ButtonEdit.Name = "Especial1PPrecioVenta2ButtonEdit"
        Me.Especial1PPrecioVenta3ButtonEdit.Name = "Especial1PPrecioVenta3ButtonEdit"
        Me.Especial1PPrecioVenta4ButtonEdit.Name = "Especial1PPrecioVenta4ButtonEdit"
        Me.Especial1PPrecioVenta5ButtonEdit.Name = "Especial1PPrecioVenta5ButtonEdit"
        Me.Especial1PPrecioVenta6ButtonEdit.Name = "Especial1PPrecioVenta6ButtonEdit"
        Me.Especial1PPrecioVenta7ButtonEdit.Name = "Especial1PPrecioVenta7ButtonEdit"
        Me.Especial1PPrecioVenta8ButtonEdit.Name = "Especial1PPrecioVenta8ButtonEdit"
        Me.Especial1PPrecioVenta9ButtonEdit.Name = "Especial1PPrecioVenta9ButtonEdit"
        Me.Especial1PPrecioVenta10ButtonEdit.Name = "Especial1PPrecioVenta10ButtonEdit"
        Me.TipoMayoreoComboBoxEdit.Name = "TipoMayoreoComboBoxEdit"
        Me.TipoMayoreoEspecial1ComboBoxEdit.Name = "TipoMayoreoEspecial1ComboBoxEdit"
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.GrupoLookUpEdit.Name = "GrupoLookUpEdit"
        Me.PPrecioCostoCalcEdit.Name = "PPrecioCostoCalcEdit"
        Me.Equivalente1UnidadCalcEdit.Name = "Equivalente1UnidadCalcEdit"
        Me.Equivalente2UnidadCalcEdit.Name = "Equivalente2UnidadCalcEdit"
        '
        'ProductForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.DataLayoutControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "ProductForm"
        Me.Text = "ProductForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents Catalogos1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TiposProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents ImageCollection2 As DevExpress.Utils.ImageCollection
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents NombreProductoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDTipoProdLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PPrecioVenta1ButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents PPrecioVenta2ButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents PPrecioVenta3ButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents PPrecioVenta4ButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents PPrecioVenta5ButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents DescuentoMaxTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PTasaIVATextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PTasaIEPSTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents InventariableRadioGroup As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents NParteTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NSerieTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ModeloTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VersionTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SKUTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PlacasTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ECOTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MotorSerieTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaCompraDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents AnaquelTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Anaquel_NivelTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Categoria2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaBajaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents CodigoBarraTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PorcGananciaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NValor1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NValor2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CuentaAlmacenTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CuentaCostoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CuentaDepreciacionTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CuentaIngresosTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CuentaDescuentoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NValor3TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NValor4TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NValor5TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NValor6TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Campo1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Campo2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Campo3TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Campo4TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Campo5TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Campo6TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PresentacionUnidadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Equivalente1PresentacionTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Equivalente2PresentacionTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ClaseTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CodigoBarraAutoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Web_MostrarCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Web_OfertaCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SAT_ClaveProductoButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents SAT_ClaveUnidadButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CodigoBarraAuto2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EstadoProductoComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents MonedaBaseComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ClaseSistemaComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents PFactorMonederoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PrecioPublicoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PresentacionComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Categoria1LookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ColorLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TallaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents SATPesoBrutoKGTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SATPesoNetoKGTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ETNumPermisoSCTTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ETAseguraRespCivilTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ETPolizaRespCivilTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ETAseguraCargaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ETPolizaCargaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ETPrimaSeguroTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CantidadPPrecioVenta2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CantidadPPrecioVenta3TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CantidadPPrecioVenta4TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CantidadPPrecioVenta5TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CantidadPPrecioVenta6TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CantidadPPrecioVenta7TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CantidadPPrecioVenta8TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CantidadPPrecioVenta9TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CantidadPPrecioVenta10TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDProducto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNombreProducto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPrecioPublico As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDTipoProd As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPresentacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCodigoBarra As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForClaseSistema As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEstadoProducto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCodigoBarraAuto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForInventariable As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCodigoBarraAuto2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForMonedaBase As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TabbedControlGroup1 As DevExpress.XtraLayout.TabbedControlGroup
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForPPrecioVenta1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPTasaIVA As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPTasaIEPS As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDescuentoMax As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPFactorMonedero As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CostoGroup As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForPPrecioCosto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPorcGanancia As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup9 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForSAT_ClaveUnidad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSATObjetoImpuesto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup13 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForSATPesoNetoKG As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSATPesoBrutoKG As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSAT_ClaveProducto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForNParte As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNSerie As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForVersion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForMotorSerie As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForECO As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForModelo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPlacas As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaCompra As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaBaja As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup14 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForETPermSCT As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForETNumPermisoSCT As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForETAseguraRespCivil As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForETAseguraCarga As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForETPrimaSeguro As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForETConfigVehicular As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForETPolizaRespCivil As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForETPolizaCarga As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForMarca As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSKU As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForClase As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForColor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTalla As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAnaquel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAnaquel_Nivel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForGrupo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCategoria1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCategoria2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup11 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForPresentacionUnidad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEquivalente1Presentacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEquivalente1Unidad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEquivalente2Presentacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEquivalente2Unidad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForCuentaAlmacen As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCuentaDepreciacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCuentaDescuento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCuentaCosto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCuentaIngresos As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup10 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForNValor2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCampo1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCampo2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCampo3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCampo4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCampo5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCampo6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup12 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForWeb_Mostrar As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForWeb_Oferta As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PPrecioVenta6ButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents PPrecioVenta7ButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents PPrecioVenta8ButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents PPrecioVenta9ButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents PPrecioVenta10ButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlGroup16 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents IDProductoButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents ETConfigVehicularLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ETPermSCTLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ETRemolqueTipoComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ETRemolquePlacasTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForETRemolqueTipo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForETRemolquePlacas As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ETRemolqueTipo2ComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ETRemolquePlacas2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForETRemolqueTipo2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForETRemolquePlacas2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SATObjetoImpuestoRadioGroup As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Margen6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Margen5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Margen4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Margen3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Margen2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Margen7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Margen10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Margen9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Margen8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Margen1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CosteoPV1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CosteoPV2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CosteoPV3TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CosteoPV4TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CosteoPV5TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CosteoPV6TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CosteoPV7TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CosteoPV8TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CosteoPV9TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup17 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForCosteoPV1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCosteoPV2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCosteoPV3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCosteoPV4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCosteoPV5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCosteoPV6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCosteoPV7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCosteoPV8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCosteoPV9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents MarcaButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents PTasaIEPSComprasTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForPTasaIEPSCompras As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TabbedControlGroup2 As DevExpress.XtraLayout.TabbedControlGroup
    Friend WithEvents LayoutControlGroup15 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForPPrecioVenta2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCantidadPPrecioVenta2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPPrecioVenta3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCantidadPPrecioVenta3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPPrecioVenta4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCantidadPPrecioVenta4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPPrecioVenta5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPPrecioVenta6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPPrecioVenta7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPPrecioVenta8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCantidadPPrecioVenta5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCantidadPPrecioVenta8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCantidadPPrecioVenta6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCantidadPPrecioVenta7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCantidadPPrecioVenta9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPPrecioVenta9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCantidadPPrecioVenta10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPPrecioVenta10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TipoControlLoteTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Especial1CantidadPPrecioVenta2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Especial1CantidadPPrecioVenta3TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Especial1CantidadPPrecioVenta4TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Especial1CantidadPPrecioVenta5TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Especial1CantidadPPrecioVenta6TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Especial1CantidadPPrecioVenta7TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Especial1CantidadPPrecioVenta8TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Especial1CantidadPPrecioVenta9TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Especial1CantidadPPrecioVenta10TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForTipoControlLote As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup18 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForEspecial1PPrecioVenta1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEspecial1PPrecioVenta2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEspecial1PPrecioVenta3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEspecial1PPrecioVenta4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEspecial1PPrecioVenta5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEspecial1PPrecioVenta6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEspecial1PPrecioVenta7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEspecial1PPrecioVenta8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEspecial1PPrecioVenta9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEspecial1PPrecioVenta10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEspecial1CantidadPPrecioVenta2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEspecial1CantidadPPrecioVenta3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEspecial1CantidadPPrecioVenta4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEspecial1CantidadPPrecioVenta5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEspecial1CantidadPPrecioVenta6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEspecial1CantidadPPrecioVenta7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEspecial1CantidadPPrecioVenta8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEspecial1CantidadPPrecioVenta9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEspecial1CantidadPPrecioVenta10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Especial1PPrecioVenta1ButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Especial1PPrecioVenta2ButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Especial1PPrecioVenta3ButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Especial1PPrecioVenta4ButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Especial1PPrecioVenta5ButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Especial1PPrecioVenta6ButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Especial1PPrecioVenta7ButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Especial1PPrecioVenta8ButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Especial1PPrecioVenta9ButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Especial1PPrecioVenta10ButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents TipoMayoreoComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TipoMayoreoEspecial1ComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ItemForTipoMayoreo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTipoMayoreoEspecial1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GrupoLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlGroup19 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents PPrecioCostoCalcEdit As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents Equivalente1UnidadCalcEdit As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents Equivalente2UnidadCalcEdit As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlGroup20 As DevExpress.XtraLayout.LayoutControlGroup
End Class
End Namespace
