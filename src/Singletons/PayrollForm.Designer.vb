Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PayrollForm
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
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
        Me.SYSAVIA_RRHH = New ElraDor.EmployeesDataSet()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.SplitContainerControl3 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RRHHNominaInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.IDNominaInfoSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.IDNominaDetalleSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.SalarioDiarioSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.HorasDiariasSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.DiasJornadaSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.AplicaSubCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.Categoria1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Categoria2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FaltasSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.IncapcidadesSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.TotalISRGravadoSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.TotalISRExentoSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.TotalIMSSGravadoSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.TotalIMSSExentoSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.TotalDeduccionesSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.SalarioHoraSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.AplicarRetencionISRCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.ItemForTotalISRGravado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTotalISRExento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTotalIMSSGravado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTotalIMSSExento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTotalDeducciones = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDNominaDetalle = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForIDNominaInfo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForArea = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCuentaBancariaTransfer = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDiasJornada = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAplicaSub = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCategoria1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNumSuc = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForRegistroPatronal = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFaltas = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAplicarRetencionISR = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIncapcidades = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCategoria2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSalarioDiario = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForZona = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDPuesto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForSalarioHora = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForHorasDiarias = New DevExpress.XtraLayout.LayoutControlItem()
        Me.RRHHNominaPrestacionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.AreaLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.ZonaLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.NumSucLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.RegistroPatronalLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.IDPuestoLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.CargaAsync = New System.ComponentModel.BackgroundWorker()
        Me.RRHHRegistrosPatronalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SucursalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AreasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RRHHSalariosMinimosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RRHHPuestosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProgressBarEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.U_IDTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SalarioZonaSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.ItemForU_ID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSalarioZona = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForTipoIncapacidad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.CuentaBancariaTransferTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IDJornadaSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.ItemForIDJornada = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForBancoPago = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForTipoPago = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TipoPagoComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colIDNominaPrestaciones = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDPrestacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colConceptoAdic = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporte = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDeducciones = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDPrestamo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDNominaInfo1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colISRGravado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colISRExento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIMSSGravado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIMSSExento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RRHHPrestacionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.EstadoRadioGroup = New DevExpress.XtraEditors.RadioGroup()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForEstado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.IDNominaDetalleLabel = New DevExpress.XtraBars.BarStaticItem()
        Me.BancoPagoLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider()
        Me.BancosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.colIntegracionIMSS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPartidaPresupuestal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClass1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colU_ID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.FechaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.TipoRegimenRadioGroup = New DevExpress.XtraEditors.RadioGroup()
        Me.ItemForFecha = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTipoJornada = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTipoRegimen = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTipoContrato = New DevExpress.XtraLayout.LayoutControlItem()
        Me.NumeroContratoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForNumeroContrato = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TipoIncapacidadLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.BloqueadoCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.ItemForBloqueado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.TipoJornadaLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.TipoContratoLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.ItemForMetodoPago = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.MetodoPagoComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.colSAT_HorasExtras_Dias = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSAT_HorasExtras_Horas = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSAT_HorasExtras_Importe = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSAT_HorasExtras_Dias3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSAT_HorasExtras_Horas3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSAT_HorasExtras_Importe3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSAT_HorasExtras_TipoHoras = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSAT_HorasExtras_TipoHoras3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colSAT_SaldoAFavor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSAT_SaldoAFavorAño = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSAT_SaldoAFavorRemanente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.DomingosTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForDomingos = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.SerieTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FolioTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaTimbradoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.FechaCanceladoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.ISRRetenidoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SubsidioOtorgadoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ISRCorrespondidoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SubsidioCorrespondidoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IMSS_RetenidoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DesdeDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.HastaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.NombreJornadaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Jornada_DiasJornadaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Jornada_DiasTrabajablesTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup11 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup12 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.SimpleSeparator2 = New DevExpress.XtraLayout.SimpleSeparator()
        Me.LayoutControlGroup13 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup9 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForISRRetenido = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSubsidioOtorgado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForISRCorrespondido = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSubsidioCorrespondido = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIMSS_Retenido = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup10 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForNombreJornada = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForJornada_DiasJornada = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForJornada_DiasTrabajables = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup14 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TabbedControlGroup1 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.LayoutControlGroup8 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSerie = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFolio = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaTimbrado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaCancelado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDesde = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForHasta = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup15 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TotalDiasLbl = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.SuspendLayout()
        '
        'SYSAVIA_RRHH
        '
        Me.SYSAVIA_RRHH.DataSetName = "EmployeesDataSet"
        Me.SYSAVIA_RRHH.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RRHHNominaInfoBindingSource
        '
        Me.RRHHNominaInfoBindingSource.DataMember = "RRHH_NominaInfo"
        Me.RRHHNominaInfoBindingSource.DataSource = Me.SYSAVIA_RRHH
        '
        'RRHHNominaPrestacionesBindingSource
        '
        Me.RRHHNominaPrestacionesBindingSource.DataMember = "RRHH_NominaPrestaciones"
        Me.RRHHNominaPrestacionesBindingSource.DataSource = Me.SYSAVIA_RRHH
        '
        'RRHHRegistrosPatronalesBindingSource
        '
        Me.RRHHRegistrosPatronalesBindingSource.DataMember = "RRHH_RegistrosPatronales"
        Me.RRHHRegistrosPatronalesBindingSource.DataSource = Me.SYSAVIA_RRHH
        '
        'SucursalesBindingSource
        '
        Me.SucursalesBindingSource.DataMember = "Sucursales"
        Me.SucursalesBindingSource.DataSource = Me.SYSAVIA_RRHH
        '
        'AreasBindingSource
        '
        Me.AreasBindingSource.DataMember = "Areas"
        Me.AreasBindingSource.DataSource = Me.SYSAVIA_RRHH
        '
        'RRHHSalariosMinimosBindingSource
        '
        Me.RRHHSalariosMinimosBindingSource.DataMember = "RRHH_SalariosMinimos"
        Me.RRHHSalariosMinimosBindingSource.DataSource = Me.SYSAVIA_RRHH
        '
        'RRHHPuestosBindingSource
        '
        Me.RRHHPuestosBindingSource.DataMember = "RRHH_Puestos"
        Me.RRHHPuestosBindingSource.DataSource = Me.SYSAVIA_RRHH
        '
        'RRHHPrestacionesBindingSource
        '
        Me.RRHHPrestacionesBindingSource.DataMember = "RRHH_Prestaciones"
        Me.RRHHPrestacionesBindingSource.DataSource = Me.SYSAVIA_RRHH
        '
        'BancosBindingSource
        '
        Me.BancosBindingSource.DataMember = "Bancos"
        Me.BancosBindingSource.DataSource = Me.SYSAVIA_RRHH
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        '
        'ProgressBarEdit
        '
        Me.ProgressBarEdit.Caption = "ProgressBarEdit"
        Me.ProgressBarEdit.Edit = Me.RepositoryItemProgressBar1
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        '
        'IDNominaDetalleLabel
        '
        Me.IDNominaDetalleLabel.Caption = "IDNominaDetalleLabel"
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
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.ProgressBarEdit, Me.BarButtonItem4, Me.BarButtonItem5, Me.IDNominaDetalleLabel, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem3, Me.BarButtonItem9})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemProgressBar1})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2, Me.RibbonPageGroup3, Me.RibbonPageGroup4})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.ProgressBarEdit, Me.BarButtonItem4})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem5, Me.IDNominaDetalleLabel, Me.BarButtonItem6})
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem7, Me.BarButtonItem8})
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem3, Me.BarButtonItem9})
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.RRHHNominaInfoBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colIDNominaPrestaciones, Me.colIDPrestacion, Me.colConceptoAdic, Me.colImporte, Me.colDeducciones, Me.colIDPrestamo, Me.colIDNominaInfo1, Me.colFecha3, Me.colISRGravado, Me.colISRExento, Me.colIMSSGravado, Me.colIMSSExento, Me.colIntegracionIMSS, Me.colPartidaPresupuestal, Me.colClass1, Me.colU_ID, Me.colSAT_HorasExtras_Dias, Me.colSAT_HorasExtras_Horas, Me.colSAT_HorasExtras_Importe, Me.colSAT_HorasExtras_Dias3, Me.colSAT_HorasExtras_Horas3, Me.colSAT_HorasExtras_Importe3, Me.colSAT_HorasExtras_TipoHoras, Me.colSAT_HorasExtras_TipoHoras3, Me.colSAT_SaldoAFavor, Me.colSAT_SaldoAFavorAño, Me.colSAT_SaldoAFavorRemanente})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colIDNominaPrestaciones.FieldName = "IDNominaPrestaciones"
        Me.colIDNominaPrestaciones.VisibleIndex = 0
        Me.colIDPrestacion.FieldName = "IDPrestacion"
        Me.colIDPrestacion.VisibleIndex = 1
        Me.colConceptoAdic.FieldName = "ConceptoAdic"
        Me.colConceptoAdic.VisibleIndex = 2
        Me.colImporte.FieldName = "Importe"
        Me.colImporte.VisibleIndex = 3
        Me.colDeducciones.FieldName = "Deducciones"
        Me.colDeducciones.VisibleIndex = 4
        Me.colIDPrestamo.FieldName = "IDPrestamo"
        Me.colIDPrestamo.VisibleIndex = 5
        Me.colIDNominaInfo1.FieldName = "IDNominaInfo1"
        Me.colIDNominaInfo1.VisibleIndex = 6
        Me.colFecha3.FieldName = "Fecha3"
        Me.colFecha3.VisibleIndex = 7
        Me.colISRGravado.FieldName = "ISRGravado"
        Me.colISRGravado.VisibleIndex = 8
        Me.colISRExento.FieldName = "ISRExento"
        Me.colISRExento.VisibleIndex = 9
        Me.colIMSSGravado.FieldName = "IMSSGravado"
        Me.colIMSSGravado.VisibleIndex = 10
        Me.colIMSSExento.FieldName = "IMSSExento"
        Me.colIMSSExento.VisibleIndex = 11
        Me.colIntegracionIMSS.FieldName = "IntegracionIMSS"
        Me.colIntegracionIMSS.VisibleIndex = 12
        Me.colPartidaPresupuestal.FieldName = "PartidaPresupuestal"
        Me.colPartidaPresupuestal.VisibleIndex = 13
        Me.colClass1.FieldName = "Class1"
        Me.colClass1.VisibleIndex = 14
        Me.colU_ID.FieldName = "U_ID"
        Me.colU_ID.VisibleIndex = 15
        Me.colSAT_HorasExtras_Dias.FieldName = "SAT_HorasExtras_Dias"
        Me.colSAT_HorasExtras_Dias.VisibleIndex = 16
        Me.colSAT_HorasExtras_Horas.FieldName = "SAT_HorasExtras_Horas"
        Me.colSAT_HorasExtras_Horas.VisibleIndex = 17
        Me.colSAT_HorasExtras_Importe.FieldName = "SAT_HorasExtras_Importe"
        Me.colSAT_HorasExtras_Importe.VisibleIndex = 18
        Me.colSAT_HorasExtras_Dias3.FieldName = "SAT_HorasExtras_Dias3"
        Me.colSAT_HorasExtras_Dias3.VisibleIndex = 19
        Me.colSAT_HorasExtras_Horas3.FieldName = "SAT_HorasExtras_Horas3"
        Me.colSAT_HorasExtras_Horas3.VisibleIndex = 20
        Me.colSAT_HorasExtras_Importe3.FieldName = "SAT_HorasExtras_Importe3"
        Me.colSAT_HorasExtras_Importe3.VisibleIndex = 21
        Me.colSAT_HorasExtras_TipoHoras.FieldName = "SAT_HorasExtras_TipoHoras"
        Me.colSAT_HorasExtras_TipoHoras.VisibleIndex = 22
        Me.colSAT_HorasExtras_TipoHoras3.FieldName = "SAT_HorasExtras_TipoHoras3"
        Me.colSAT_HorasExtras_TipoHoras3.VisibleIndex = 23
        Me.colSAT_SaldoAFavor.FieldName = "SAT_SaldoAFavor"
        Me.colSAT_SaldoAFavor.VisibleIndex = 24
        Me.colSAT_SaldoAFavorAño.FieldName = "SAT_SaldoAFavorAño"
        Me.colSAT_SaldoAFavorAño.VisibleIndex = 25
        Me.colSAT_SaldoAFavorRemanente.FieldName = "SAT_SaldoAFavorRemanente"
        Me.colSAT_SaldoAFavorRemanente.VisibleIndex = 26
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Controls.Add(Me.IDNominaInfoSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDNominaDetalleSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SalarioDiarioSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.HorasDiariasSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.DiasJornadaSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AplicaSubCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Categoria1TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Categoria2TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FaltasSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IncapcidadesSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TotalISRGravadoSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TotalISRExentoSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TotalIMSSGravadoSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TotalIMSSExentoSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TotalDeduccionesSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SalarioHoraSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AplicarRetencionISRCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AreaLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ZonaLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NumSucLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RegistroPatronalLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDPuestoLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.U_IDTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SalarioZonaSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CuentaBancariaTransferTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDJornadaSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TipoPagoComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.EstadoRadioGroup)
        Me.DataLayoutControl1.Controls.Add(Me.BancoPagoLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TipoRegimenRadioGroup)
        Me.DataLayoutControl1.Controls.Add(Me.NumeroContratoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TipoIncapacidadLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.BloqueadoCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TipoJornadaLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TipoContratoLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.MetodoPagoComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.DomingosTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit2)
        Me.DataLayoutControl1.Controls.Add(Me.SerieTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FolioTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaTimbradoDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaCanceladoDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ISRRetenidoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SubsidioOtorgadoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ISRCorrespondidoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SubsidioCorrespondidoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IMSS_RetenidoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.DesdeDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.HastaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NombreJornadaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Jornada_DiasJornadaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Jornada_DiasTrabajablesTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit4)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit3)
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForIDNominaInfo, Me.ItemForIDNominaDetalle, Me.ItemForSalarioDiario, Me.ItemForHorasDiarias, Me.ItemForDiasJornada, Me.ItemForAplicaSub, Me.ItemForCategoria1, Me.ItemForCategoria2, Me.ItemForFaltas, Me.ItemForIncapcidades, Me.ItemForTotalISRGravado, Me.ItemForTotalISRExento, Me.ItemForTotalIMSSGravado, Me.ItemForTotalIMSSExento, Me.ItemForTotalDeducciones, Me.ItemForSalarioHora, Me.ItemForAplicarRetencionISR, Me.ItemForArea, Me.ItemForZona, Me.ItemForNumSuc, Me.ItemForRegistroPatronal, Me.ItemForIDPuesto, Me.LayoutControlItem1, Me.ItemForU_ID, Me.ItemForSalarioZona, Me.ItemForCuentaBancariaTransfer, Me.ItemForIDJornada, Me.ItemForTipoPago, Me.ItemForEstado, Me.ItemForBancoPago, Me.ItemForFecha, Me.ItemForTipoRegimen, Me.ItemForNumeroContrato, Me.ItemForTipoIncapacidad, Me.ItemForBloqueado, Me.ItemForTipoJornada, Me.ItemForTipoContrato, Me.ItemForMetodoPago, Me.ItemForDomingos, Me.LayoutControlItem4, Me.ItemForSerie, Me.ItemForFolio, Me.ItemForFechaTimbrado, Me.ItemForFechaCancelado, Me.ItemForISRRetenido, Me.ItemForSubsidioOtorgado, Me.ItemForISRCorrespondido, Me.ItemForSubsidioCorrespondido, Me.ItemForIMSS_Retenido, Me.ItemForDesde, Me.ItemForHasta, Me.ItemForNombreJornada, Me.ItemForJornada_DiasJornada, Me.ItemForJornada_DiasTrabajables, Me.LayoutControlItem2, Me.LayoutControlItem3})
        Me.ItemForIDNominaInfo.Control = Me.IDNominaInfoSpinEdit
        Me.ItemForIDNominaInfo.Location = New System.Drawing.Point(0, 0)
        Me.ItemForIDNominaInfo.Name = "ItemForIDNominaInfo"
        Me.ItemForIDNominaInfo.Text = "IDNominaInfo"
        Me.ItemForIDNominaDetalle.Control = Me.IDNominaDetalleSpinEdit
        Me.ItemForIDNominaDetalle.Location = New System.Drawing.Point(0, 24)
        Me.ItemForIDNominaDetalle.Name = "ItemForIDNominaDetalle"
        Me.ItemForIDNominaDetalle.Text = "IDNominaDetalle"
        Me.ItemForSalarioDiario.Control = Me.SalarioDiarioSpinEdit
        Me.ItemForSalarioDiario.Location = New System.Drawing.Point(0, 48)
        Me.ItemForSalarioDiario.Name = "ItemForSalarioDiario"
        Me.ItemForSalarioDiario.Text = "SalarioDiario"
        Me.ItemForHorasDiarias.Control = Me.HorasDiariasSpinEdit
        Me.ItemForHorasDiarias.Location = New System.Drawing.Point(0, 72)
        Me.ItemForHorasDiarias.Name = "ItemForHorasDiarias"
        Me.ItemForHorasDiarias.Text = "HorasDiarias"
        Me.ItemForDiasJornada.Control = Me.DiasJornadaSpinEdit
        Me.ItemForDiasJornada.Location = New System.Drawing.Point(0, 96)
        Me.ItemForDiasJornada.Name = "ItemForDiasJornada"
        Me.ItemForDiasJornada.Text = "DiasJornada"
        Me.ItemForAplicaSub.Control = Me.AplicaSubCheckEdit
        Me.ItemForAplicaSub.Location = New System.Drawing.Point(0, 120)
        Me.ItemForAplicaSub.Name = "ItemForAplicaSub"
        Me.ItemForAplicaSub.Text = "AplicaSub"
        Me.ItemForCategoria1.Control = Me.Categoria1TextEdit
        Me.ItemForCategoria1.Location = New System.Drawing.Point(0, 144)
        Me.ItemForCategoria1.Name = "ItemForCategoria1"
        Me.ItemForCategoria1.Text = "Categoria1"
        Me.ItemForCategoria2.Control = Me.Categoria2TextEdit
        Me.ItemForCategoria2.Location = New System.Drawing.Point(0, 168)
        Me.ItemForCategoria2.Name = "ItemForCategoria2"
        Me.ItemForCategoria2.Text = "Categoria2"
        Me.ItemForFaltas.Control = Me.FaltasSpinEdit
        Me.ItemForFaltas.Location = New System.Drawing.Point(0, 192)
        Me.ItemForFaltas.Name = "ItemForFaltas"
        Me.ItemForFaltas.Text = "Faltas"
        Me.ItemForIncapcidades.Control = Me.IncapcidadesSpinEdit
        Me.ItemForIncapcidades.Location = New System.Drawing.Point(0, 216)
        Me.ItemForIncapcidades.Name = "ItemForIncapcidades"
        Me.ItemForIncapcidades.Text = "Incapcidades"
        Me.ItemForTotalISRGravado.Control = Me.TotalISRGravadoSpinEdit
        Me.ItemForTotalISRGravado.Location = New System.Drawing.Point(0, 240)
        Me.ItemForTotalISRGravado.Name = "ItemForTotalISRGravado"
        Me.ItemForTotalISRGravado.Text = "TotalISRGravado"
        Me.ItemForTotalISRExento.Control = Me.TotalISRExentoSpinEdit
        Me.ItemForTotalISRExento.Location = New System.Drawing.Point(0, 264)
        Me.ItemForTotalISRExento.Name = "ItemForTotalISRExento"
        Me.ItemForTotalISRExento.Text = "TotalISRExento"
        Me.ItemForTotalIMSSGravado.Control = Me.TotalIMSSGravadoSpinEdit
        Me.ItemForTotalIMSSGravado.Location = New System.Drawing.Point(0, 288)
        Me.ItemForTotalIMSSGravado.Name = "ItemForTotalIMSSGravado"
        Me.ItemForTotalIMSSGravado.Text = "TotalIMSSGravado"
        Me.ItemForTotalIMSSExento.Control = Me.TotalIMSSExentoSpinEdit
        Me.ItemForTotalIMSSExento.Location = New System.Drawing.Point(0, 312)
        Me.ItemForTotalIMSSExento.Name = "ItemForTotalIMSSExento"
        Me.ItemForTotalIMSSExento.Text = "TotalIMSSExento"
        Me.ItemForTotalDeducciones.Control = Me.TotalDeduccionesSpinEdit
        Me.ItemForTotalDeducciones.Location = New System.Drawing.Point(0, 336)
        Me.ItemForTotalDeducciones.Name = "ItemForTotalDeducciones"
        Me.ItemForTotalDeducciones.Text = "TotalDeducciones"
        Me.ItemForSalarioHora.Control = Me.SalarioHoraSpinEdit
        Me.ItemForSalarioHora.Location = New System.Drawing.Point(0, 360)
        Me.ItemForSalarioHora.Name = "ItemForSalarioHora"
        Me.ItemForSalarioHora.Text = "SalarioHora"
        Me.ItemForAplicarRetencionISR.Control = Me.AplicarRetencionISRCheckEdit
        Me.ItemForAplicarRetencionISR.Location = New System.Drawing.Point(0, 384)
        Me.ItemForAplicarRetencionISR.Name = "ItemForAplicarRetencionISR"
        Me.ItemForAplicarRetencionISR.Text = "AplicarRetencionISR"
        Me.ItemForArea.Control = Me.AreaLookUpEdit
        Me.ItemForArea.Location = New System.Drawing.Point(0, 408)
        Me.ItemForArea.Name = "ItemForArea"
        Me.ItemForArea.Text = "Area"
        Me.ItemForZona.Control = Me.ZonaLookUpEdit
        Me.ItemForZona.Location = New System.Drawing.Point(0, 432)
        Me.ItemForZona.Name = "ItemForZona"
        Me.ItemForZona.Text = "Zona"
        Me.ItemForNumSuc.Control = Me.NumSucLookUpEdit
        Me.ItemForNumSuc.Location = New System.Drawing.Point(0, 456)
        Me.ItemForNumSuc.Name = "ItemForNumSuc"
        Me.ItemForNumSuc.Text = "NumSuc"
        Me.ItemForRegistroPatronal.Control = Me.RegistroPatronalLookUpEdit
        Me.ItemForRegistroPatronal.Location = New System.Drawing.Point(0, 480)
        Me.ItemForRegistroPatronal.Name = "ItemForRegistroPatronal"
        Me.ItemForRegistroPatronal.Text = "RegistroPatronal"
        Me.ItemForIDPuesto.Control = Me.IDPuestoLookUpEdit
        Me.ItemForIDPuesto.Location = New System.Drawing.Point(0, 504)
        Me.ItemForIDPuesto.Name = "ItemForIDPuesto"
        Me.ItemForIDPuesto.Text = "IDPuesto"
        Me.LayoutControlItem1.Control = Me.TextEdit1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 528)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Text = "TextEdit1"
        Me.ItemForU_ID.Control = Me.U_IDTextEdit
        Me.ItemForU_ID.Location = New System.Drawing.Point(0, 552)
        Me.ItemForU_ID.Name = "ItemForU_ID"
        Me.ItemForU_ID.Text = "U_ID"
        Me.ItemForSalarioZona.Control = Me.SalarioZonaSpinEdit
        Me.ItemForSalarioZona.Location = New System.Drawing.Point(0, 576)
        Me.ItemForSalarioZona.Name = "ItemForSalarioZona"
        Me.ItemForSalarioZona.Text = "SalarioZona"
        Me.ItemForCuentaBancariaTransfer.Control = Me.CuentaBancariaTransferTextEdit
        Me.ItemForCuentaBancariaTransfer.Location = New System.Drawing.Point(0, 600)
        Me.ItemForCuentaBancariaTransfer.Name = "ItemForCuentaBancariaTransfer"
        Me.ItemForCuentaBancariaTransfer.Text = "CuentaBancariaTransfer"
        Me.ItemForIDJornada.Control = Me.IDJornadaSpinEdit
        Me.ItemForIDJornada.Location = New System.Drawing.Point(0, 624)
        Me.ItemForIDJornada.Name = "ItemForIDJornada"
        Me.ItemForIDJornada.Text = "IDJornada"
        Me.ItemForTipoPago.Control = Me.TipoPagoComboBoxEdit
        Me.ItemForTipoPago.Location = New System.Drawing.Point(0, 648)
        Me.ItemForTipoPago.Name = "ItemForTipoPago"
        Me.ItemForTipoPago.Text = "TipoPago"
        Me.ItemForEstado.Control = Me.EstadoRadioGroup
        Me.ItemForEstado.Location = New System.Drawing.Point(0, 672)
        Me.ItemForEstado.Name = "ItemForEstado"
        Me.ItemForEstado.Text = "Estado"
        Me.ItemForBancoPago.Control = Me.BancoPagoLookUpEdit
        Me.ItemForBancoPago.Location = New System.Drawing.Point(0, 696)
        Me.ItemForBancoPago.Name = "ItemForBancoPago"
        Me.ItemForBancoPago.Text = "BancoPago"
        Me.ItemForFecha.Control = Me.FechaDateEdit
        Me.ItemForFecha.Location = New System.Drawing.Point(0, 720)
        Me.ItemForFecha.Name = "ItemForFecha"
        Me.ItemForFecha.Text = "Fecha"
        Me.ItemForTipoRegimen.Control = Me.TipoRegimenRadioGroup
        Me.ItemForTipoRegimen.Location = New System.Drawing.Point(0, 744)
        Me.ItemForTipoRegimen.Name = "ItemForTipoRegimen"
        Me.ItemForTipoRegimen.Text = "TipoRegimen"
        Me.ItemForNumeroContrato.Control = Me.NumeroContratoTextEdit
        Me.ItemForNumeroContrato.Location = New System.Drawing.Point(0, 768)
        Me.ItemForNumeroContrato.Name = "ItemForNumeroContrato"
        Me.ItemForNumeroContrato.Text = "NumeroContrato"
        Me.ItemForTipoIncapacidad.Control = Me.TipoIncapacidadLookUpEdit
        Me.ItemForTipoIncapacidad.Location = New System.Drawing.Point(0, 792)
        Me.ItemForTipoIncapacidad.Name = "ItemForTipoIncapacidad"
        Me.ItemForTipoIncapacidad.Text = "TipoIncapacidad"
        Me.ItemForBloqueado.Control = Me.BloqueadoCheckEdit
        Me.ItemForBloqueado.Location = New System.Drawing.Point(0, 816)
        Me.ItemForBloqueado.Name = "ItemForBloqueado"
        Me.ItemForBloqueado.Text = "Bloqueado"
        Me.ItemForTipoJornada.Control = Me.TipoJornadaLookUpEdit
        Me.ItemForTipoJornada.Location = New System.Drawing.Point(0, 840)
        Me.ItemForTipoJornada.Name = "ItemForTipoJornada"
        Me.ItemForTipoJornada.Text = "TipoJornada"
        Me.ItemForTipoContrato.Control = Me.TipoContratoLookUpEdit
        Me.ItemForTipoContrato.Location = New System.Drawing.Point(0, 864)
        Me.ItemForTipoContrato.Name = "ItemForTipoContrato"
        Me.ItemForTipoContrato.Text = "TipoContrato"
        Me.ItemForMetodoPago.Control = Me.MetodoPagoComboBoxEdit
        Me.ItemForMetodoPago.Location = New System.Drawing.Point(0, 888)
        Me.ItemForMetodoPago.Name = "ItemForMetodoPago"
        Me.ItemForMetodoPago.Text = "MetodoPago"
        Me.ItemForDomingos.Control = Me.DomingosTextEdit
        Me.ItemForDomingos.Location = New System.Drawing.Point(0, 912)
        Me.ItemForDomingos.Name = "ItemForDomingos"
        Me.ItemForDomingos.Text = "Domingos"
        Me.LayoutControlItem4.Control = Me.TextEdit2
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 936)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Text = "TextEdit2"
        Me.ItemForSerie.Control = Me.SerieTextEdit
        Me.ItemForSerie.Location = New System.Drawing.Point(0, 960)
        Me.ItemForSerie.Name = "ItemForSerie"
        Me.ItemForSerie.Text = "Serie"
        Me.ItemForFolio.Control = Me.FolioTextEdit
        Me.ItemForFolio.Location = New System.Drawing.Point(0, 984)
        Me.ItemForFolio.Name = "ItemForFolio"
        Me.ItemForFolio.Text = "Folio"
        Me.ItemForFechaTimbrado.Control = Me.FechaTimbradoDateEdit
        Me.ItemForFechaTimbrado.Location = New System.Drawing.Point(0, 1008)
        Me.ItemForFechaTimbrado.Name = "ItemForFechaTimbrado"
        Me.ItemForFechaTimbrado.Text = "FechaTimbrado"
        Me.ItemForFechaCancelado.Control = Me.FechaCanceladoDateEdit
        Me.ItemForFechaCancelado.Location = New System.Drawing.Point(0, 1032)
        Me.ItemForFechaCancelado.Name = "ItemForFechaCancelado"
        Me.ItemForFechaCancelado.Text = "FechaCancelado"
        Me.ItemForISRRetenido.Control = Me.ISRRetenidoTextEdit
        Me.ItemForISRRetenido.Location = New System.Drawing.Point(0, 1056)
        Me.ItemForISRRetenido.Name = "ItemForISRRetenido"
        Me.ItemForISRRetenido.Text = "ISRRetenido"
        Me.ItemForSubsidioOtorgado.Control = Me.SubsidioOtorgadoTextEdit
        Me.ItemForSubsidioOtorgado.Location = New System.Drawing.Point(0, 1080)
        Me.ItemForSubsidioOtorgado.Name = "ItemForSubsidioOtorgado"
        Me.ItemForSubsidioOtorgado.Text = "SubsidioOtorgado"
        Me.ItemForISRCorrespondido.Control = Me.ISRCorrespondidoTextEdit
        Me.ItemForISRCorrespondido.Location = New System.Drawing.Point(0, 1104)
        Me.ItemForISRCorrespondido.Name = "ItemForISRCorrespondido"
        Me.ItemForISRCorrespondido.Text = "ISRCorrespondido"
        Me.ItemForSubsidioCorrespondido.Control = Me.SubsidioCorrespondidoTextEdit
        Me.ItemForSubsidioCorrespondido.Location = New System.Drawing.Point(0, 1128)
        Me.ItemForSubsidioCorrespondido.Name = "ItemForSubsidioCorrespondido"
        Me.ItemForSubsidioCorrespondido.Text = "SubsidioCorrespondido"
        Me.ItemForIMSS_Retenido.Control = Me.IMSS_RetenidoTextEdit
        Me.ItemForIMSS_Retenido.Location = New System.Drawing.Point(0, 1152)
        Me.ItemForIMSS_Retenido.Name = "ItemForIMSS_Retenido"
        Me.ItemForIMSS_Retenido.Text = "IMSS_Retenido"
        Me.ItemForDesde.Control = Me.DesdeDateEdit
        Me.ItemForDesde.Location = New System.Drawing.Point(0, 1176)
        Me.ItemForDesde.Name = "ItemForDesde"
        Me.ItemForDesde.Text = "Desde"
        Me.ItemForHasta.Control = Me.HastaDateEdit
        Me.ItemForHasta.Location = New System.Drawing.Point(0, 1200)
        Me.ItemForHasta.Name = "ItemForHasta"
        Me.ItemForHasta.Text = "Hasta"
        Me.ItemForNombreJornada.Control = Me.NombreJornadaTextEdit
        Me.ItemForNombreJornada.Location = New System.Drawing.Point(0, 1224)
        Me.ItemForNombreJornada.Name = "ItemForNombreJornada"
        Me.ItemForNombreJornada.Text = "NombreJornada"
        Me.ItemForJornada_DiasJornada.Control = Me.Jornada_DiasJornadaTextEdit
        Me.ItemForJornada_DiasJornada.Location = New System.Drawing.Point(0, 1248)
        Me.ItemForJornada_DiasJornada.Name = "ItemForJornada_DiasJornada"
        Me.ItemForJornada_DiasJornada.Text = "Jornada_DiasJornada"
        Me.ItemForJornada_DiasTrabajables.Control = Me.Jornada_DiasTrabajablesTextEdit
        Me.ItemForJornada_DiasTrabajables.Location = New System.Drawing.Point(0, 1272)
        Me.ItemForJornada_DiasTrabajables.Name = "ItemForJornada_DiasTrabajables"
        Me.ItemForJornada_DiasTrabajables.Text = "Jornada_DiasTrabajables"
        Me.LayoutControlItem2.Control = Me.TextEdit4
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 1296)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Text = "TextEdit4"
        Me.LayoutControlItem3.Control = Me.TextEdit3
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 1320)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Text = "TextEdit3"
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        '
        'ClientPanel
        '
        Me.ClientPanel.Controls.Add(Me.SplitContainerControl3)
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientPanel.Name = "ClientPanel"
        '
        'SplitContainerControl3
        '
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl3.Panel2.Controls.Add(Me.DataLayoutControl1)
        Me.SplitContainerControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl3.Name = "SplitContainerControl3"
        Me.IDNominaInfoSpinEdit.Name = "IDNominaInfoSpinEdit"
        Me.IDNominaDetalleSpinEdit.Name = "IDNominaDetalleSpinEdit"
        Me.SalarioDiarioSpinEdit.Name = "SalarioDiarioSpinEdit"
        Me.HorasDiariasSpinEdit.Name = "HorasDiariasSpinEdit"
        Me.DiasJornadaSpinEdit.Name = "DiasJornadaSpinEdit"
        Me.AplicaSubCheckEdit.Name = "AplicaSubCheckEdit"
        Me.AplicaSubCheckEdit.Text = "AplicaSubCheckEdit"
        Me.Categoria1TextEdit.Name = "Categoria1TextEdit"
        Me.Categoria2TextEdit.Name = "Categoria2TextEdit"
        Me.FaltasSpinEdit.Name = "FaltasSpinEdit"
        Me.IncapcidadesSpinEdit.Name = "IncapcidadesSpinEdit"
        Me.TotalISRGravadoSpinEdit.Name = "TotalISRGravadoSpinEdit"
        Me.TotalISRExentoSpinEdit.Name = "TotalISRExentoSpinEdit"
        Me.TotalIMSSGravadoSpinEdit.Name = "TotalIMSSGravadoSpinEdit"
        Me.TotalIMSSExentoSpinEdit.Name = "TotalIMSSExentoSpinEdit"
        Me.TotalDeduccionesSpinEdit.Name = "TotalDeduccionesSpinEdit"
        Me.SalarioHoraSpinEdit.Name = "SalarioHoraSpinEdit"
        Me.AplicarRetencionISRCheckEdit.Name = "AplicarRetencionISRCheckEdit"
        Me.AplicarRetencionISRCheckEdit.Text = "AplicarRetencionISRCheckEdit"
        Me.AreaLookUpEdit.Name = "AreaLookUpEdit"
        Me.ZonaLookUpEdit.Name = "ZonaLookUpEdit"
        Me.NumSucLookUpEdit.Name = "NumSucLookUpEdit"
        Me.RegistroPatronalLookUpEdit.Name = "RegistroPatronalLookUpEdit"
        Me.IDPuestoLookUpEdit.Name = "IDPuestoLookUpEdit"
        Me.TextEdit1.Name = "TextEdit1"
        Me.U_IDTextEdit.Name = "U_IDTextEdit"
        Me.SalarioZonaSpinEdit.Name = "SalarioZonaSpinEdit"
        Me.CuentaBancariaTransferTextEdit.Name = "CuentaBancariaTransferTextEdit"
        Me.IDJornadaSpinEdit.Name = "IDJornadaSpinEdit"
        Me.TipoPagoComboBoxEdit.Name = "TipoPagoComboBoxEdit"
        Me.EstadoRadioGroup.Name = "EstadoRadioGroup"
        Me.BancoPagoLookUpEdit.Name = "BancoPagoLookUpEdit"
        Me.FechaDateEdit.Name = "FechaDateEdit"
        Me.TipoRegimenRadioGroup.Name = "TipoRegimenRadioGroup"
        Me.NumeroContratoTextEdit.Name = "NumeroContratoTextEdit"
        Me.TipoIncapacidadLookUpEdit.Name = "TipoIncapacidadLookUpEdit"
        Me.BloqueadoCheckEdit.Name = "BloqueadoCheckEdit"
        Me.BloqueadoCheckEdit.Text = "BloqueadoCheckEdit"
        Me.TipoJornadaLookUpEdit.Name = "TipoJornadaLookUpEdit"
        Me.TipoContratoLookUpEdit.Name = "TipoContratoLookUpEdit"
        Me.MetodoPagoComboBoxEdit.Name = "MetodoPagoComboBoxEdit"
        Me.DomingosTextEdit.Name = "DomingosTextEdit"
        Me.TextEdit2.Name = "TextEdit2"
        Me.SerieTextEdit.Name = "SerieTextEdit"
        Me.FolioTextEdit.Name = "FolioTextEdit"
        Me.FechaTimbradoDateEdit.Name = "FechaTimbradoDateEdit"
        Me.FechaCanceladoDateEdit.Name = "FechaCanceladoDateEdit"
        Me.ISRRetenidoTextEdit.Name = "ISRRetenidoTextEdit"
        Me.SubsidioOtorgadoTextEdit.Name = "SubsidioOtorgadoTextEdit"
        Me.ISRCorrespondidoTextEdit.Name = "ISRCorrespondidoTextEdit"
        Me.SubsidioCorrespondidoTextEdit.Name = "SubsidioCorrespondidoTextEdit"
        Me.IMSS_RetenidoTextEdit.Name = "IMSS_RetenidoTextEdit"
        Me.DesdeDateEdit.Name = "DesdeDateEdit"
        Me.HastaDateEdit.Name = "HastaDateEdit"
        Me.NombreJornadaTextEdit.Name = "NombreJornadaTextEdit"
        Me.Jornada_DiasJornadaTextEdit.Name = "Jornada_DiasJornadaTextEdit"
        Me.Jornada_DiasTrabajablesTextEdit.Name = "Jornada_DiasTrabajablesTextEdit"
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit3.Name = "TextEdit3"
        '
        'PayrollForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "PayrollForm"
        Me.Text = "PayrollForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SYSAVIA_RRHH As ElraDor.EmployeesDataSet
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SplitContainerControl3 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RRHHNominaInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents IDNominaInfoSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents IDNominaDetalleSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SalarioDiarioSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents HorasDiariasSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents DiasJornadaSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents AplicaSubCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Categoria1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Categoria2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FaltasSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents IncapcidadesSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents TotalISRGravadoSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents TotalISRExentoSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents TotalIMSSGravadoSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents TotalIMSSExentoSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents TotalDeduccionesSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SalarioHoraSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents AplicarRetencionISRCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ItemForTotalISRGravado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTotalISRExento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTotalIMSSGravado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTotalIMSSExento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTotalDeducciones As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDNominaDetalle As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDNominaInfo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForArea As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCuentaBancariaTransfer As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDiasJornada As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAplicaSub As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCategoria1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNumSuc As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRegistroPatronal As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFaltas As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAplicarRetencionISR As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIncapcidades As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCategoria2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSalarioDiario As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForZona As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDPuesto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForSalarioHora As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForHorasDiarias As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RRHHNominaPrestacionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AreaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ZonaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents NumSucLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents RegistroPatronalLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents IDPuestoLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CargaAsync As System.ComponentModel.BackgroundWorker
    Friend WithEvents RRHHRegistrosPatronalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SucursalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AreasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RRHHSalariosMinimosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RRHHPuestosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProgressBarEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents U_IDTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SalarioZonaSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ItemForU_ID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSalarioZona As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForTipoIncapacidad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CuentaBancariaTransferTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDJornadaSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ItemForIDJornada As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBancoPago As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForTipoPago As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TipoPagoComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colIDNominaPrestaciones As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDPrestacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colConceptoAdic As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporte As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDeducciones As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDPrestamo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDNominaInfo1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colISRGravado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colISRExento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIMSSGravado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIMSSExento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RRHHPrestacionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents EstadoRadioGroup As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForEstado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents IDNominaDetalleLabel As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BancoPagoLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents DxErrorProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
    Friend WithEvents BancosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colIntegracionIMSS As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPartidaPresupuestal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colClass1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colU_ID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents FechaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents TipoRegimenRadioGroup As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents ItemForFecha As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTipoJornada As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTipoRegimen As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTipoContrato As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents NumeroContratoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForNumeroContrato As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TipoIncapacidadLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents BloqueadoCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ItemForBloqueado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TipoJornadaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TipoContratoLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ItemForMetodoPago As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents MetodoPagoComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents colSAT_HorasExtras_Dias As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSAT_HorasExtras_Horas As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSAT_HorasExtras_Importe As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSAT_HorasExtras_Dias3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSAT_HorasExtras_Horas3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSAT_HorasExtras_Importe3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSAT_HorasExtras_TipoHoras As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSAT_HorasExtras_TipoHoras3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colSAT_SaldoAFavor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSAT_SaldoAFavorAño As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSAT_SaldoAFavorRemanente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DomingosTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForDomingos As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SerieTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FolioTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaTimbradoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaCanceladoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ISRRetenidoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SubsidioOtorgadoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ISRCorrespondidoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SubsidioCorrespondidoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IMSS_RetenidoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DesdeDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents HastaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents NombreJornadaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Jornada_DiasJornadaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Jornada_DiasTrabajablesTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup11 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup12 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents SimpleSeparator2 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents LayoutControlGroup13 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup9 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForISRRetenido As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSubsidioOtorgado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForISRCorrespondido As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSubsidioCorrespondido As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIMSS_Retenido As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup10 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForNombreJornada As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForJornada_DiasJornada As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForJornada_DiasTrabajables As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup14 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TabbedControlGroup1 As DevExpress.XtraLayout.TabbedControlGroup
    Friend WithEvents LayoutControlGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSerie As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFolio As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaTimbrado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaCancelado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDesde As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForHasta As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup15 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TotalDiasLbl As DevExpress.XtraLayout.SimpleLabelItem
End Class
End Namespace
