Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChequeForm2
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.TELLAZA = New ElraDor.TELLAZA()
        Me.CHEQUESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDChequeSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.FechaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.NumSucLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.BeneficiarioButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.NumeroChequeTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaAutorizadoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.FechaFirmadoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.Categoria2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Fecha1DateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.Fecha2DateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.NValor1SpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.NValor2SpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.ConceptoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.EstadoRadioGroup = New DevExpress.XtraEditors.RadioGroup()
        Me.TipoCambioTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.MonedaComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.PolNumTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaCobradoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.ItemForTipoMovimiento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaAutorizado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaFirmado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCategoria1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCategoria2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFecha1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFecha2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNValor1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNValor2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForIDCheque = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFecha = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForImporte = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCuentaBancaria = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForConcepto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTipoCambio = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForMoneda = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaCobrado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPolNum = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNumSuc = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForBeneficiario = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNumeroCheque = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEstado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DIARIOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.TipoMovimientoLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.FiltroLabel = New DevExpress.XtraBars.BarStaticItem()
        Me.CargaAsync = New System.ComponentModel.BackgroundWorker()
        Me.MiProgressBar = New DevExpress.XtraBars.BarEditItem()
        Me.Status = New DevExpress.XtraBars.BarStaticItem()
        Me.TiposMovimientoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SucursalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CuentaBancariaLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.BancosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ImporteCalcEdit = New DevExpress.XtraEditors.CalcEdit()
        Me.IDDocumentoSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.ItemForIDDocumento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.CUENTAS2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.RepositoryItemMRUEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMRUEdit()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.InfoAdicionalChequesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDInfoAdicional = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCheque1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCampo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUseField = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.CamposPersonalizadosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colIDCheque = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSubcuenta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colConceptoAdic = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReferencia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReferencia2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDebe = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHaber = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClassArea = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colClassIETU = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClassISR = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClassDepartamento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClassObra = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colOrdenacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReferencia3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoCambio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMoneda = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colConceptoAdic1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDDiario = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.SYSAVIA = New MbDataSet()
        Me.Catalogos1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.RepositoryItemLookUpEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.CatalogosISR = New System.Windows.Forms.BindingSource(Me.components)
        Me.CargaAsync2 = New System.ComponentModel.BackgroundWorker()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.U_IDTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NumeroChequeIntSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.MetodoPagoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ParcialidadTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CreatedByTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CreatedTimeDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.ItemForU_ID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNumeroChequeInt = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForMetodoPago = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForParcialidad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCreatedTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.Categoria1ComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Temp_IDDocsTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.AutorizadoPorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FirmadoPorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PrintCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.SeleccionadoXCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.ItemForTemp_IDDocs = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAutorizadoPor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFirmadoPor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPrint = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSeleccionadoX = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup8 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.colCantidad1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageCategory1 = New DevExpress.XtraBars.Ribbon.RibbonPageCategory()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.colEjer = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.CUENTAS2_FULL = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemGridLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.RepositoryItemGridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSubcuenta1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreCuenta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNivel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.colSQLQuery = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BancoDestinoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CuentaBancariaDestinoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IDChequeConcentradoraSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.IDDocumentoBachTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NoContabilizadoCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.ItemForIDChequeConcentradora = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDDocumentoBach = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNoContabilizado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCuentaBancariaDestino = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForBancoDestino = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup9 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup10 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.TC_NombreTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TC_BancoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TC_PlazoMSITextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TC_TelefonoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TC_IdentificacionCliTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PesosRecibidosTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.USDRecibidosTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CADRecibidosTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.EURORecibidosTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.UUIDSATTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaTimbradoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.IDMonederoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TabbedControlGroup1 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.LayoutControlGroup14 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForCreatedBy = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDMonedero = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup11 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForTC_Nombre = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTC_Banco = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTC_PlazoMSI = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTC_Telefono = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTC_IdentificacionCli = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup12 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForPesosRecibidos = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForUSDRecibidos = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEURORecibidos = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCADRecibidos = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup13 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForUUIDSAT = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaTimbrado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.IDNominaDetalleTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForIDNominaDetalle = New DevExpress.XtraLayout.LayoutControlItem()
        Me.IDEmpleadoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForIDEmpleado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SuspendLayout()
        '
        'TELLAZA
        '
        Me.TELLAZA.DataSetName = "TELLAZA"
        Me.TELLAZA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SYSAVIA
        '
        Me.SYSAVIA.DataSetName = "MbDataSet"
        Me.SYSAVIA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CHEQUESBindingSource
        '
        Me.CHEQUESBindingSource.DataMember = "CHEQUES"
        Me.CHEQUESBindingSource.DataSource = Me.TELLAZA
        '
        'DIARIOBindingSource
        '
        Me.DIARIOBindingSource.DataMember = "DIARIO"
        Me.DIARIOBindingSource.DataSource = Me.TELLAZA
        '
        'TiposMovimientoBindingSource
        '
        Me.TiposMovimientoBindingSource.DataMember = "TiposMovimiento"
        Me.TiposMovimientoBindingSource.DataSource = Me.TELLAZA
        '
        'SucursalesBindingSource
        '
        Me.SucursalesBindingSource.DataMember = "Sucursales"
        Me.SucursalesBindingSource.DataSource = Me.TELLAZA
        '
        'BancosBindingSource
        '
        Me.BancosBindingSource.DataMember = "Bancos"
        Me.BancosBindingSource.DataSource = Me.TELLAZA
        '
        'CUENTAS2BindingSource
        '
        Me.CUENTAS2BindingSource.DataMember = "CUENTAS2"
        Me.CUENTAS2BindingSource.DataSource = Me.TELLAZA
        '
        'CamposPersonalizadosBindingSource
        '
        Me.CamposPersonalizadosBindingSource.DataMember = "CamposPersonalizados"
        Me.CamposPersonalizadosBindingSource.DataSource = Me.TELLAZA
        '
        'Catalogos1BindingSource
        '
        Me.Catalogos1BindingSource.DataMember = "Catalogos1"
        Me.Catalogos1BindingSource.DataSource = Me.TELLAZA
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
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        '
        'FiltroLabel
        '
        Me.FiltroLabel.Caption = "FiltroLabel"
        '
        'MiProgressBar
        '
        Me.MiProgressBar.Caption = "MiProgressBar"
        Me.MiProgressBar.Edit = Me.RepositoryItemLookUpEdit1
        '
        'Status
        '
        Me.Status.Caption = "Status"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "BarStaticItem1"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "BarButtonItem6"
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
        'RibbonControl1
        '
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarSubItem1, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.FiltroLabel, Me.MiProgressBar, Me.Status, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarStaticItem1, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18})
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.PageCategories.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageCategory() {Me.RibbonPageCategory1})
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2, Me.RibbonPage3, Me.RibbonPage4, Me.RibbonPage5})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemProgressBar1, Me.RepositoryItemCalcEdit1, Me.RepositoryItemMRUEdit1, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemLookUpEdit4, Me.RepositoryItemComboBox1, Me.RepositoryItemLookUpEdit5, Me.RepositoryItemGridLookUpEdit1, Me.RepositoryItemButtonEdit1})
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3})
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
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup5})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "RibbonPage3"
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup6})
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "RibbonPage4"
        '
        'RibbonPage5
        '
        Me.RibbonPage5.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup7})
        Me.RibbonPage5.Name = "RibbonPage5"
        Me.RibbonPage5.Text = "RibbonPage5"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarSubItem1, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.FiltroLabel, Me.MiProgressBar, Me.Status, Me.BarButtonItem4, Me.BarButtonItem5})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarStaticItem1})
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem6})
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10})
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem11, Me.BarButtonItem12})
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17})
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "RibbonPageGroup6"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem18})
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "RibbonPageGroup7"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.DIARIOBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.CamposPersonalizadosBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl2.Name = "GridControl2"
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDInfoAdicional, Me.colIDCheque1, Me.colIDCampo, Me.colValor1, Me.colNValor1, Me.colUseField, Me.colDValor1})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.colIDInfoAdicional.FieldName = "IDInfoAdicional"
        Me.colIDInfoAdicional.VisibleIndex = 0
        Me.colIDCheque1.FieldName = "IDCheque1"
        Me.colIDCheque1.VisibleIndex = 1
        Me.colIDCampo.FieldName = "IDCampo"
        Me.colIDCampo.VisibleIndex = 2
        Me.colValor1.FieldName = "Valor1"
        Me.colValor1.VisibleIndex = 3
        Me.colNValor1.FieldName = "NValor1"
        Me.colNValor1.VisibleIndex = 4
        Me.colUseField.FieldName = "UseField"
        Me.colUseField.VisibleIndex = 5
        Me.colDValor1.FieldName = "DValor1"
        Me.colDValor1.VisibleIndex = 6
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colIDCheque, Me.colSubcuenta, Me.GridColumn1, Me.colConceptoAdic, Me.colReferencia, Me.colReferencia2, Me.colDebe, Me.colHaber, Me.colClassArea, Me.colClassIETU, Me.colClassISR, Me.colClassDepartamento, Me.colClassObra, Me.colOrdenacion, Me.colReferencia3, Me.colTipoCambio, Me.colMoneda, Me.colConceptoAdic1, Me.colIDDiario, Me.colCantidad1, Me.colEjer})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colIDCheque.FieldName = "IDCheque"
        Me.colIDCheque.VisibleIndex = 0
        Me.colSubcuenta.FieldName = "Subcuenta"
        Me.colSubcuenta.VisibleIndex = 1
        Me.colConceptoAdic.FieldName = "ConceptoAdic"
        Me.colConceptoAdic.VisibleIndex = 3
        Me.colReferencia.FieldName = "Referencia"
        Me.colReferencia.VisibleIndex = 4
        Me.colReferencia2.FieldName = "Referencia2"
        Me.colReferencia2.VisibleIndex = 5
        Me.colDebe.FieldName = "Debe"
        Me.colDebe.VisibleIndex = 6
        Me.colHaber.FieldName = "Haber"
        Me.colHaber.VisibleIndex = 7
        Me.colClassArea.FieldName = "ClassArea"
        Me.colClassArea.VisibleIndex = 8
        Me.colClassIETU.FieldName = "ClassIETU"
        Me.colClassIETU.VisibleIndex = 9
        Me.colClassISR.FieldName = "ClassISR"
        Me.colClassISR.VisibleIndex = 10
        Me.colClassDepartamento.FieldName = "ClassDepartamento"
        Me.colClassDepartamento.VisibleIndex = 11
        Me.colClassObra.FieldName = "ClassObra"
        Me.colClassObra.VisibleIndex = 12
        Me.colOrdenacion.FieldName = "Ordenacion"
        Me.colOrdenacion.VisibleIndex = 13
        Me.colReferencia3.FieldName = "Referencia3"
        Me.colReferencia3.VisibleIndex = 14
        Me.colTipoCambio.FieldName = "TipoCambio"
        Me.colTipoCambio.VisibleIndex = 15
        Me.colMoneda.FieldName = "Moneda"
        Me.colMoneda.VisibleIndex = 16
        Me.colConceptoAdic1.FieldName = "ConceptoAdic1"
        Me.colConceptoAdic1.VisibleIndex = 17
        Me.colIDDiario.FieldName = "IDDiario"
        Me.colIDDiario.VisibleIndex = 18
        Me.colCantidad1.FieldName = "Cantidad1"
        Me.colCantidad1.VisibleIndex = 19
        Me.colEjer.FieldName = "Ejer"
        Me.colEjer.VisibleIndex = 20
        '
        'RepositoryItemGridLookUpEdit1View
        '
        Me.RepositoryItemGridLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSubcuenta1, Me.colNombreCuenta, Me.colReg, Me.colGrupo, Me.colNivel, Me.colSQLQuery})
        Me.RepositoryItemGridLookUpEdit1View.Name = "RepositoryItemGridLookUpEdit1View"
        Me.colSubcuenta1.FieldName = "Subcuenta1"
        Me.colSubcuenta1.VisibleIndex = 0
        Me.colNombreCuenta.FieldName = "NombreCuenta"
        Me.colNombreCuenta.VisibleIndex = 1
        Me.colReg.FieldName = "Reg"
        Me.colReg.VisibleIndex = 2
        Me.colGrupo.FieldName = "Grupo"
        Me.colGrupo.VisibleIndex = 3
        Me.colNivel.FieldName = "Nivel"
        Me.colNivel.VisibleIndex = 4
        Me.colSQLQuery.FieldName = "SQLQuery"
        Me.colSQLQuery.VisibleIndex = 5
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Controls.Add(Me.IDChequeSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NumSucLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.BeneficiarioButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NumeroChequeTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaAutorizadoDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaFirmadoDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Categoria2TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Fecha1DateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Fecha2DateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NValor1SpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NValor2SpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ConceptoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.EstadoRadioGroup)
        Me.DataLayoutControl1.Controls.Add(Me.TipoCambioTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.MonedaComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PolNumTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaCobradoDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.GridControl1)
        Me.DataLayoutControl1.Controls.Add(Me.TipoMovimientoLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CuentaBancariaLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ImporteCalcEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDDocumentoSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SplitContainerControl2)
        Me.DataLayoutControl1.Controls.Add(Me.U_IDTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NumeroChequeIntSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.MetodoPagoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ParcialidadTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CreatedByTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CreatedTimeDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Categoria1ComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Temp_IDDocsTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AutorizadoPorTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FirmadoPorTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PrintCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SeleccionadoXCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.BancoDestinoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CuentaBancariaDestinoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDChequeConcentradoraSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDDocumentoBachTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NoContabilizadoCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TC_NombreTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TC_BancoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TC_PlazoMSITextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TC_TelefonoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TC_IdentificacionCliTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PesosRecibidosTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.USDRecibidosTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CADRecibidosTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.EURORecibidosTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.UUIDSATTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaTimbradoDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDMonederoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDNominaDetalleTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDEmpleadoTextEdit)
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForIDCheque, Me.ItemForFecha, Me.ItemForNumSuc, Me.ItemForBeneficiario, Me.ItemForNumeroCheque, Me.ItemForFechaAutorizado, Me.ItemForFechaFirmado, Me.ItemForCategoria2, Me.ItemForFecha1, Me.ItemForFecha2, Me.ItemForNValor1, Me.ItemForNValor2, Me.ItemForConcepto, Me.ItemForEstado, Me.ItemForTipoCambio, Me.ItemForMoneda, Me.ItemForPolNum, Me.ItemForFechaCobrado, Me.ItemForTipoMovimiento, Me.ItemForCuentaBancaria, Me.ItemForImporte, Me.ItemForIDDocumento, Me.ItemForU_ID, Me.ItemForNumeroChequeInt, Me.ItemForMetodoPago, Me.ItemForParcialidad, Me.ItemForCreatedBy, Me.ItemForCreatedTime, Me.ItemForCategoria1, Me.ItemForTemp_IDDocs, Me.ItemForAutorizadoPor, Me.ItemForFirmadoPor, Me.ItemForPrint, Me.ItemForSeleccionadoX, Me.ItemForBancoDestino, Me.ItemForCuentaBancariaDestino, Me.ItemForIDChequeConcentradora, Me.ItemForIDDocumentoBach, Me.ItemForNoContabilizado, Me.ItemForTC_Nombre, Me.ItemForTC_Banco, Me.ItemForTC_PlazoMSI, Me.ItemForTC_Telefono, Me.ItemForTC_IdentificacionCli, Me.ItemForPesosRecibidos, Me.ItemForUSDRecibidos, Me.ItemForCADRecibidos, Me.ItemForEURORecibidos, Me.ItemForUUIDSAT, Me.ItemForFechaTimbrado, Me.ItemForIDMonedero, Me.ItemForIDNominaDetalle, Me.ItemForIDEmpleado})
        Me.ItemForIDCheque.Control = Me.IDChequeSpinEdit
        Me.ItemForIDCheque.Location = New System.Drawing.Point(0, 0)
        Me.ItemForIDCheque.Name = "ItemForIDCheque"
        Me.ItemForIDCheque.Text = "IDCheque"
        Me.ItemForFecha.Control = Me.FechaDateEdit
        Me.ItemForFecha.Location = New System.Drawing.Point(0, 24)
        Me.ItemForFecha.Name = "ItemForFecha"
        Me.ItemForFecha.Text = "Fecha"
        Me.ItemForNumSuc.Control = Me.NumSucLookUpEdit
        Me.ItemForNumSuc.Location = New System.Drawing.Point(0, 48)
        Me.ItemForNumSuc.Name = "ItemForNumSuc"
        Me.ItemForNumSuc.Text = "NumSuc"
        Me.ItemForBeneficiario.Control = Me.BeneficiarioButtonEdit
        Me.ItemForBeneficiario.Location = New System.Drawing.Point(0, 72)
        Me.ItemForBeneficiario.Name = "ItemForBeneficiario"
        Me.ItemForBeneficiario.Text = "Beneficiario"
        Me.ItemForNumeroCheque.Control = Me.NumeroChequeTextEdit
        Me.ItemForNumeroCheque.Location = New System.Drawing.Point(0, 96)
        Me.ItemForNumeroCheque.Name = "ItemForNumeroCheque"
        Me.ItemForNumeroCheque.Text = "NumeroCheque"
        Me.ItemForFechaAutorizado.Control = Me.FechaAutorizadoDateEdit
        Me.ItemForFechaAutorizado.Location = New System.Drawing.Point(0, 120)
        Me.ItemForFechaAutorizado.Name = "ItemForFechaAutorizado"
        Me.ItemForFechaAutorizado.Text = "FechaAutorizado"
        Me.ItemForFechaFirmado.Control = Me.FechaFirmadoDateEdit
        Me.ItemForFechaFirmado.Location = New System.Drawing.Point(0, 144)
        Me.ItemForFechaFirmado.Name = "ItemForFechaFirmado"
        Me.ItemForFechaFirmado.Text = "FechaFirmado"
        Me.ItemForCategoria2.Control = Me.Categoria2TextEdit
        Me.ItemForCategoria2.Location = New System.Drawing.Point(0, 168)
        Me.ItemForCategoria2.Name = "ItemForCategoria2"
        Me.ItemForCategoria2.Text = "Categoria2"
        Me.ItemForFecha1.Control = Me.Fecha1DateEdit
        Me.ItemForFecha1.Location = New System.Drawing.Point(0, 192)
        Me.ItemForFecha1.Name = "ItemForFecha1"
        Me.ItemForFecha1.Text = "Fecha1"
        Me.ItemForFecha2.Control = Me.Fecha2DateEdit
        Me.ItemForFecha2.Location = New System.Drawing.Point(0, 216)
        Me.ItemForFecha2.Name = "ItemForFecha2"
        Me.ItemForFecha2.Text = "Fecha2"
        Me.ItemForNValor1.Control = Me.NValor1SpinEdit
        Me.ItemForNValor1.Location = New System.Drawing.Point(0, 240)
        Me.ItemForNValor1.Name = "ItemForNValor1"
        Me.ItemForNValor1.Text = "NValor1"
        Me.ItemForNValor2.Control = Me.NValor2SpinEdit
        Me.ItemForNValor2.Location = New System.Drawing.Point(0, 264)
        Me.ItemForNValor2.Name = "ItemForNValor2"
        Me.ItemForNValor2.Text = "NValor2"
        Me.ItemForConcepto.Control = Me.ConceptoTextEdit
        Me.ItemForConcepto.Location = New System.Drawing.Point(0, 288)
        Me.ItemForConcepto.Name = "ItemForConcepto"
        Me.ItemForConcepto.Text = "Concepto"
        Me.ItemForEstado.Control = Me.EstadoRadioGroup
        Me.ItemForEstado.Location = New System.Drawing.Point(0, 312)
        Me.ItemForEstado.Name = "ItemForEstado"
        Me.ItemForEstado.Text = "Estado"
        Me.ItemForTipoCambio.Control = Me.TipoCambioTextEdit
        Me.ItemForTipoCambio.Location = New System.Drawing.Point(0, 336)
        Me.ItemForTipoCambio.Name = "ItemForTipoCambio"
        Me.ItemForTipoCambio.Text = "TipoCambio"
        Me.ItemForMoneda.Control = Me.MonedaComboBoxEdit
        Me.ItemForMoneda.Location = New System.Drawing.Point(0, 360)
        Me.ItemForMoneda.Name = "ItemForMoneda"
        Me.ItemForMoneda.Text = "Moneda"
        Me.ItemForPolNum.Control = Me.PolNumTextEdit
        Me.ItemForPolNum.Location = New System.Drawing.Point(0, 384)
        Me.ItemForPolNum.Name = "ItemForPolNum"
        Me.ItemForPolNum.Text = "PolNum"
        Me.ItemForFechaCobrado.Control = Me.FechaCobradoDateEdit
        Me.ItemForFechaCobrado.Location = New System.Drawing.Point(0, 408)
        Me.ItemForFechaCobrado.Name = "ItemForFechaCobrado"
        Me.ItemForFechaCobrado.Text = "FechaCobrado"
        Me.ItemForTipoMovimiento.Control = Me.TipoMovimientoLookUpEdit
        Me.ItemForTipoMovimiento.Location = New System.Drawing.Point(0, 432)
        Me.ItemForTipoMovimiento.Name = "ItemForTipoMovimiento"
        Me.ItemForTipoMovimiento.Text = "TipoMovimiento"
        Me.ItemForCuentaBancaria.Control = Me.CuentaBancariaLookUpEdit
        Me.ItemForCuentaBancaria.Location = New System.Drawing.Point(0, 456)
        Me.ItemForCuentaBancaria.Name = "ItemForCuentaBancaria"
        Me.ItemForCuentaBancaria.Text = "CuentaBancaria"
        Me.ItemForImporte.Control = Me.ImporteCalcEdit
        Me.ItemForImporte.Location = New System.Drawing.Point(0, 480)
        Me.ItemForImporte.Name = "ItemForImporte"
        Me.ItemForImporte.Text = "Importe"
        Me.ItemForIDDocumento.Control = Me.IDDocumentoSpinEdit
        Me.ItemForIDDocumento.Location = New System.Drawing.Point(0, 504)
        Me.ItemForIDDocumento.Name = "ItemForIDDocumento"
        Me.ItemForIDDocumento.Text = "IDDocumento"
        Me.ItemForU_ID.Control = Me.U_IDTextEdit
        Me.ItemForU_ID.Location = New System.Drawing.Point(0, 528)
        Me.ItemForU_ID.Name = "ItemForU_ID"
        Me.ItemForU_ID.Text = "U_ID"
        Me.ItemForNumeroChequeInt.Control = Me.NumeroChequeIntSpinEdit
        Me.ItemForNumeroChequeInt.Location = New System.Drawing.Point(0, 552)
        Me.ItemForNumeroChequeInt.Name = "ItemForNumeroChequeInt"
        Me.ItemForNumeroChequeInt.Text = "NumeroChequeInt"
        Me.ItemForMetodoPago.Control = Me.MetodoPagoTextEdit
        Me.ItemForMetodoPago.Location = New System.Drawing.Point(0, 576)
        Me.ItemForMetodoPago.Name = "ItemForMetodoPago"
        Me.ItemForMetodoPago.Text = "MetodoPago"
        Me.ItemForParcialidad.Control = Me.ParcialidadTextEdit
        Me.ItemForParcialidad.Location = New System.Drawing.Point(0, 600)
        Me.ItemForParcialidad.Name = "ItemForParcialidad"
        Me.ItemForParcialidad.Text = "Parcialidad"
        Me.ItemForCreatedBy.Control = Me.CreatedByTextEdit
        Me.ItemForCreatedBy.Location = New System.Drawing.Point(0, 624)
        Me.ItemForCreatedBy.Name = "ItemForCreatedBy"
        Me.ItemForCreatedBy.Text = "CreatedBy"
        Me.ItemForCreatedTime.Control = Me.CreatedTimeDateEdit
        Me.ItemForCreatedTime.Location = New System.Drawing.Point(0, 648)
        Me.ItemForCreatedTime.Name = "ItemForCreatedTime"
        Me.ItemForCreatedTime.Text = "CreatedTime"
        Me.ItemForCategoria1.Control = Me.Categoria1ComboBoxEdit
        Me.ItemForCategoria1.Location = New System.Drawing.Point(0, 672)
        Me.ItemForCategoria1.Name = "ItemForCategoria1"
        Me.ItemForCategoria1.Text = "Categoria1"
        Me.ItemForTemp_IDDocs.Control = Me.Temp_IDDocsTextEdit
        Me.ItemForTemp_IDDocs.Location = New System.Drawing.Point(0, 696)
        Me.ItemForTemp_IDDocs.Name = "ItemForTemp_IDDocs"
        Me.ItemForTemp_IDDocs.Text = "Temp_IDDocs"
        Me.ItemForAutorizadoPor.Control = Me.AutorizadoPorTextEdit
        Me.ItemForAutorizadoPor.Location = New System.Drawing.Point(0, 720)
        Me.ItemForAutorizadoPor.Name = "ItemForAutorizadoPor"
        Me.ItemForAutorizadoPor.Text = "AutorizadoPor"
        Me.ItemForFirmadoPor.Control = Me.FirmadoPorTextEdit
        Me.ItemForFirmadoPor.Location = New System.Drawing.Point(0, 744)
        Me.ItemForFirmadoPor.Name = "ItemForFirmadoPor"
        Me.ItemForFirmadoPor.Text = "FirmadoPor"
        Me.ItemForPrint.Control = Me.PrintCheckEdit
        Me.ItemForPrint.Location = New System.Drawing.Point(0, 768)
        Me.ItemForPrint.Name = "ItemForPrint"
        Me.ItemForPrint.Text = "Print"
        Me.ItemForSeleccionadoX.Control = Me.SeleccionadoXCheckEdit
        Me.ItemForSeleccionadoX.Location = New System.Drawing.Point(0, 792)
        Me.ItemForSeleccionadoX.Name = "ItemForSeleccionadoX"
        Me.ItemForSeleccionadoX.Text = "SeleccionadoX"
        Me.ItemForBancoDestino.Control = Me.BancoDestinoTextEdit
        Me.ItemForBancoDestino.Location = New System.Drawing.Point(0, 816)
        Me.ItemForBancoDestino.Name = "ItemForBancoDestino"
        Me.ItemForBancoDestino.Text = "BancoDestino"
        Me.ItemForCuentaBancariaDestino.Control = Me.CuentaBancariaDestinoTextEdit
        Me.ItemForCuentaBancariaDestino.Location = New System.Drawing.Point(0, 840)
        Me.ItemForCuentaBancariaDestino.Name = "ItemForCuentaBancariaDestino"
        Me.ItemForCuentaBancariaDestino.Text = "CuentaBancariaDestino"
        Me.ItemForIDChequeConcentradora.Control = Me.IDChequeConcentradoraSpinEdit
        Me.ItemForIDChequeConcentradora.Location = New System.Drawing.Point(0, 864)
        Me.ItemForIDChequeConcentradora.Name = "ItemForIDChequeConcentradora"
        Me.ItemForIDChequeConcentradora.Text = "IDChequeConcentradora"
        Me.ItemForIDDocumentoBach.Control = Me.IDDocumentoBachTextEdit
        Me.ItemForIDDocumentoBach.Location = New System.Drawing.Point(0, 888)
        Me.ItemForIDDocumentoBach.Name = "ItemForIDDocumentoBach"
        Me.ItemForIDDocumentoBach.Text = "IDDocumentoBach"
        Me.ItemForNoContabilizado.Control = Me.NoContabilizadoCheckEdit
        Me.ItemForNoContabilizado.Location = New System.Drawing.Point(0, 912)
        Me.ItemForNoContabilizado.Name = "ItemForNoContabilizado"
        Me.ItemForNoContabilizado.Text = "NoContabilizado"
        Me.ItemForTC_Nombre.Control = Me.TC_NombreTextEdit
        Me.ItemForTC_Nombre.Location = New System.Drawing.Point(0, 936)
        Me.ItemForTC_Nombre.Name = "ItemForTC_Nombre"
        Me.ItemForTC_Nombre.Text = "TC_Nombre"
        Me.ItemForTC_Banco.Control = Me.TC_BancoTextEdit
        Me.ItemForTC_Banco.Location = New System.Drawing.Point(0, 960)
        Me.ItemForTC_Banco.Name = "ItemForTC_Banco"
        Me.ItemForTC_Banco.Text = "TC_Banco"
        Me.ItemForTC_PlazoMSI.Control = Me.TC_PlazoMSITextEdit
        Me.ItemForTC_PlazoMSI.Location = New System.Drawing.Point(0, 984)
        Me.ItemForTC_PlazoMSI.Name = "ItemForTC_PlazoMSI"
        Me.ItemForTC_PlazoMSI.Text = "TC_PlazoMSI"
        Me.ItemForTC_Telefono.Control = Me.TC_TelefonoTextEdit
        Me.ItemForTC_Telefono.Location = New System.Drawing.Point(0, 1008)
        Me.ItemForTC_Telefono.Name = "ItemForTC_Telefono"
        Me.ItemForTC_Telefono.Text = "TC_Telefono"
        Me.ItemForTC_IdentificacionCli.Control = Me.TC_IdentificacionCliTextEdit
        Me.ItemForTC_IdentificacionCli.Location = New System.Drawing.Point(0, 1032)
        Me.ItemForTC_IdentificacionCli.Name = "ItemForTC_IdentificacionCli"
        Me.ItemForTC_IdentificacionCli.Text = "TC_IdentificacionCli"
        Me.ItemForPesosRecibidos.Control = Me.PesosRecibidosTextEdit
        Me.ItemForPesosRecibidos.Location = New System.Drawing.Point(0, 1056)
        Me.ItemForPesosRecibidos.Name = "ItemForPesosRecibidos"
        Me.ItemForPesosRecibidos.Text = "PesosRecibidos"
        Me.ItemForUSDRecibidos.Control = Me.USDRecibidosTextEdit
        Me.ItemForUSDRecibidos.Location = New System.Drawing.Point(0, 1080)
        Me.ItemForUSDRecibidos.Name = "ItemForUSDRecibidos"
        Me.ItemForUSDRecibidos.Text = "USDRecibidos"
        Me.ItemForCADRecibidos.Control = Me.CADRecibidosTextEdit
        Me.ItemForCADRecibidos.Location = New System.Drawing.Point(0, 1104)
        Me.ItemForCADRecibidos.Name = "ItemForCADRecibidos"
        Me.ItemForCADRecibidos.Text = "CADRecibidos"
        Me.ItemForEURORecibidos.Control = Me.EURORecibidosTextEdit
        Me.ItemForEURORecibidos.Location = New System.Drawing.Point(0, 1128)
        Me.ItemForEURORecibidos.Name = "ItemForEURORecibidos"
        Me.ItemForEURORecibidos.Text = "EURORecibidos"
        Me.ItemForUUIDSAT.Control = Me.UUIDSATTextEdit
        Me.ItemForUUIDSAT.Location = New System.Drawing.Point(0, 1152)
        Me.ItemForUUIDSAT.Name = "ItemForUUIDSAT"
        Me.ItemForUUIDSAT.Text = "UUIDSAT"
        Me.ItemForFechaTimbrado.Control = Me.FechaTimbradoDateEdit
        Me.ItemForFechaTimbrado.Location = New System.Drawing.Point(0, 1176)
        Me.ItemForFechaTimbrado.Name = "ItemForFechaTimbrado"
        Me.ItemForFechaTimbrado.Text = "FechaTimbrado"
        Me.ItemForIDMonedero.Control = Me.IDMonederoTextEdit
        Me.ItemForIDMonedero.Location = New System.Drawing.Point(0, 1200)
        Me.ItemForIDMonedero.Name = "ItemForIDMonedero"
        Me.ItemForIDMonedero.Text = "IDMonedero"
        Me.ItemForIDNominaDetalle.Control = Me.IDNominaDetalleTextEdit
        Me.ItemForIDNominaDetalle.Location = New System.Drawing.Point(0, 1224)
        Me.ItemForIDNominaDetalle.Name = "ItemForIDNominaDetalle"
        Me.ItemForIDNominaDetalle.Text = "IDNominaDetalle"
        Me.ItemForIDEmpleado.Control = Me.IDEmpleadoTextEdit
        Me.ItemForIDEmpleado.Location = New System.Drawing.Point(0, 1248)
        Me.ItemForIDEmpleado.Name = "ItemForIDEmpleado"
        Me.ItemForIDEmpleado.Text = "IDEmpleado"
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        Me.FechaTimbradoDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "FechaTimbrado", True))
        Me.IDMonederoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "IDMonedero", True))
        Me.IDNominaDetalleTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "IDNominaDetalle", True))
        Me.IDEmpleadoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "IDEmpleado", True))
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.DataLayoutControl1)
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.IDChequeSpinEdit.Name = "IDChequeSpinEdit"
        Me.FechaDateEdit.Name = "FechaDateEdit"
        Me.NumSucLookUpEdit.Name = "NumSucLookUpEdit"
        Me.BeneficiarioButtonEdit.Name = "BeneficiarioButtonEdit"
        Me.NumeroChequeTextEdit.Name = "NumeroChequeTextEdit"
        Me.FechaAutorizadoDateEdit.Name = "FechaAutorizadoDateEdit"
        Me.FechaFirmadoDateEdit.Name = "FechaFirmadoDateEdit"
        Me.Categoria2TextEdit.Name = "Categoria2TextEdit"
        Me.Fecha1DateEdit.Name = "Fecha1DateEdit"
        Me.Fecha2DateEdit.Name = "Fecha2DateEdit"
        Me.NValor1SpinEdit.Name = "NValor1SpinEdit"
        Me.NValor2SpinEdit.Name = "NValor2SpinEdit"
        Me.ConceptoTextEdit.Name = "ConceptoTextEdit"
        Me.EstadoRadioGroup.Name = "EstadoRadioGroup"
        Me.TipoCambioTextEdit.Name = "TipoCambioTextEdit"
        Me.MonedaComboBoxEdit.Name = "MonedaComboBoxEdit"
        Me.PolNumTextEdit.Name = "PolNumTextEdit"
        Me.FechaCobradoDateEdit.Name = "FechaCobradoDateEdit"
        Me.TipoMovimientoLookUpEdit.Name = "TipoMovimientoLookUpEdit"
        Me.CuentaBancariaLookUpEdit.Name = "CuentaBancariaLookUpEdit"
        Me.ImporteCalcEdit.Name = "ImporteCalcEdit"
        Me.IDDocumentoSpinEdit.Name = "IDDocumentoSpinEdit"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.GridControl2)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        Me.U_IDTextEdit.Name = "U_IDTextEdit"
        Me.NumeroChequeIntSpinEdit.Name = "NumeroChequeIntSpinEdit"
        Me.MetodoPagoTextEdit.Name = "MetodoPagoTextEdit"
        Me.ParcialidadTextEdit.Name = "ParcialidadTextEdit"
        Me.CreatedByTextEdit.Name = "CreatedByTextEdit"
        Me.CreatedTimeDateEdit.Name = "CreatedTimeDateEdit"
        Me.Categoria1ComboBoxEdit.Name = "Categoria1ComboBoxEdit"
        Me.Temp_IDDocsTextEdit.Name = "Temp_IDDocsTextEdit"
        Me.AutorizadoPorTextEdit.Name = "AutorizadoPorTextEdit"
        Me.FirmadoPorTextEdit.Name = "FirmadoPorTextEdit"
        Me.PrintCheckEdit.Name = "PrintCheckEdit"
        Me.PrintCheckEdit.Text = "PrintCheckEdit"
        Me.SeleccionadoXCheckEdit.Name = "SeleccionadoXCheckEdit"
        Me.SeleccionadoXCheckEdit.Text = "SeleccionadoXCheckEdit"
        Me.BancoDestinoTextEdit.Name = "BancoDestinoTextEdit"
        Me.CuentaBancariaDestinoTextEdit.Name = "CuentaBancariaDestinoTextEdit"
        Me.IDChequeConcentradoraSpinEdit.Name = "IDChequeConcentradoraSpinEdit"
        Me.IDDocumentoBachTextEdit.Name = "IDDocumentoBachTextEdit"
        Me.NoContabilizadoCheckEdit.Name = "NoContabilizadoCheckEdit"
        Me.NoContabilizadoCheckEdit.Text = "NoContabilizadoCheckEdit"
        Me.TC_NombreTextEdit.Name = "TC_NombreTextEdit"
        Me.TC_BancoTextEdit.Name = "TC_BancoTextEdit"
        Me.TC_PlazoMSITextEdit.Name = "TC_PlazoMSITextEdit"
        Me.TC_TelefonoTextEdit.Name = "TC_TelefonoTextEdit"
        Me.TC_IdentificacionCliTextEdit.Name = "TC_IdentificacionCliTextEdit"
        Me.PesosRecibidosTextEdit.Name = "PesosRecibidosTextEdit"
        Me.USDRecibidosTextEdit.Name = "USDRecibidosTextEdit"
        Me.CADRecibidosTextEdit.Name = "CADRecibidosTextEdit"
        Me.EURORecibidosTextEdit.Name = "EURORecibidosTextEdit"
        Me.UUIDSATTextEdit.Name = "UUIDSATTextEdit"
        Me.FechaTimbradoDateEdit.Name = "FechaTimbradoDateEdit"
        Me.IDMonederoTextEdit.Name = "IDMonederoTextEdit"
        Me.IDNominaDetalleTextEdit.Name = "IDNominaDetalleTextEdit"
        Me.IDEmpleadoTextEdit.Name = "IDEmpleadoTextEdit"
        '
        'ChequeForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Ribbon = Me.RibbonControl1
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Name = "ChequeForm2"
        Me.Text = "ChequeForm2"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents TELLAZA As ElraDor.TELLAZA
    Friend WithEvents CHEQUESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IDChequeSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents FechaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents NumSucLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents BeneficiarioButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents NumeroChequeTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaAutorizadoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaFirmadoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Categoria2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Fecha1DateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Fecha2DateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents NValor1SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents NValor2SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ConceptoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EstadoRadioGroup As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents TipoCambioTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MonedaComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents PolNumTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaCobradoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ItemForTipoMovimiento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaAutorizado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaFirmado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCategoria1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCategoria2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFecha1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFecha2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDCheque As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFecha As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForImporte As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCuentaBancaria As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForConcepto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTipoCambio As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForMoneda As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaCobrado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPolNum As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNumSuc As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBeneficiario As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNumeroCheque As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEstado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DIARIOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TipoMovimientoLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents FiltroLabel As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents CargaAsync As System.ComponentModel.BackgroundWorker
    Friend WithEvents MiProgressBar As DevExpress.XtraBars.BarEditItem
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents TiposMovimientoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SucursalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CuentaBancariaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents BancosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImporteCalcEdit As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents IDDocumentoSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ItemForIDDocumento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents CUENTAS2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents RepositoryItemMRUEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMRUEdit
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents InfoAdicionalChequesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDInfoAdicional As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCheque1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCampo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUseField As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents CamposPersonalizadosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colIDCheque As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSubcuenta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colConceptoAdic As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReferencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReferencia2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDebe As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colHaber As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colClassArea As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colClassIETU As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colClassISR As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colClassDepartamento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colClassObra As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colOrdenacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReferencia3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoCambio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMoneda As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colConceptoAdic1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDDiario As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents SYSAVIA As MbDataSet
    Friend WithEvents Catalogos1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents RepositoryItemLookUpEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents CatalogosISR As System.Windows.Forms.BindingSource
    Friend WithEvents CargaAsync2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents U_IDTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NumeroChequeIntSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents MetodoPagoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ParcialidadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CreatedByTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CreatedTimeDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ItemForU_ID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNumeroChequeInt As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForMetodoPago As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForParcialidad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCreatedTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Categoria1ComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Temp_IDDocsTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AutorizadoPorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FirmadoPorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PrintCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SeleccionadoXCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ItemForTemp_IDDocs As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAutorizadoPor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFirmadoPor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPrint As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSeleccionadoX As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents colCantidad1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageCategory1 As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colEjer As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents CUENTAS2_FULL As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemGridLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents RepositoryItemGridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSubcuenta1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreCuenta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNivel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colSQLQuery As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BancoDestinoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CuentaBancariaDestinoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDChequeConcentradoraSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents IDDocumentoBachTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NoContabilizadoCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ItemForIDChequeConcentradora As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDDocumentoBach As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNoContabilizado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCuentaBancariaDestino As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBancoDestino As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup9 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup10 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TC_NombreTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TC_BancoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TC_PlazoMSITextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TC_TelefonoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TC_IdentificacionCliTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PesosRecibidosTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents USDRecibidosTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CADRecibidosTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EURORecibidosTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents UUIDSATTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaTimbradoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents IDMonederoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TabbedControlGroup1 As DevExpress.XtraLayout.TabbedControlGroup
    Friend WithEvents LayoutControlGroup14 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForCreatedBy As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDMonedero As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup11 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForTC_Nombre As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTC_Banco As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTC_PlazoMSI As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTC_Telefono As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTC_IdentificacionCli As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup12 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForPesosRecibidos As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForUSDRecibidos As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEURORecibidos As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCADRecibidos As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup13 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForUUIDSAT As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaTimbrado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage5 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents IDNominaDetalleTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForIDNominaDetalle As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents IDEmpleadoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForIDEmpleado As DevExpress.XtraLayout.LayoutControlItem
End Class
End Namespace
