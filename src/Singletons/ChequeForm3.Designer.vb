Imports DevExpress.Utils

Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial NotInheritable Class ChequeForm3
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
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
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.SYSAVIA = New ElraDor.MbDataSet()
        Me.CHEQUESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.IDChequeTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.ImporteCalcEdit = New DevExpress.XtraEditors.CalcEdit()
        Me.BeneficiarioTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CuentaBancariaLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.TipoMovimientoLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.NumeroChequeTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IDDocumentoSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.FechaAutorizadoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.FechaFirmadoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.Categoria2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Fecha1DateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.Fecha2DateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.NValor1SpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.NValor2SpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.FechaCobradoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.ConceptoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.EstadoRadioGroup = New DevExpress.XtraEditors.RadioGroup()
        Me.TipoCambioTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.MonedaComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.PolNumTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForIDDocumento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaAutorizado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaFirmado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCategoria1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCategoria2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFecha1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFecha2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNValor1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNValor2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaCobrado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForIDCheque = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFecha = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNumSuc = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForImporte = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForBeneficiario = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCuentaBancaria = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTipoMovimiento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNumeroCheque = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForConcepto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEstado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTipoCambio = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForMoneda = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPolNum = New DevExpress.XtraLayout.LayoutControlItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ListadoPagosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NumSucTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CargaAsync = New System.ComponentModel.BackgroundWorker()
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.TiposMovimientoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BancosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.Temp_IDDocsTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NoContabilizadoCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.U_IDTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.MetodoPagoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ParcialidadTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CreatedByTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CreatedTimeDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.AutorizadoPorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FirmadoPorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.BancoDestinoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CuentaBancariaDestinoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IDChequeConcentradoraSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.IDDocumentoBachTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.U_IDDocumentoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TC_NombreTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TC_NumeroTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TC_CCVTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TC_PlazoMSISpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.TC_TelefonoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TC_IdentificacionCliTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Valor1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Valor6TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NValor3SpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.NValor4SpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.NValor5SpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.BValor1CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.BValor2CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.BValor3CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForTemp_IDDocs = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNoContabilizado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForU_ID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForMetodoPago = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForParcialidad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCreatedBy = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCreatedTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAutorizadoPor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFirmadoPor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForBancoDestino = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCuentaBancariaDestino = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDChequeConcentradora = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDDocumentoBach = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForU_IDDocumento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTC_Nombre = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTC_Banco = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTC_Numero = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForTC_CCV = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTC_PlazoMSI = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTC_Telefono = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTC_IdentificacionCli = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForValor1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForValor6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNValor3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNValor4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNValor5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForBValor1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForBValor2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForBValor3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.Categoria1ComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup8 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.TC_BancoComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.UUIDSATTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SelloSATTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaTimbradoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.CertificadoSATTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SelloTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CadenaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup9 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForUUIDSAT = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSelloSAT = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaTimbrado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCertificadoSAT = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSello = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCadena = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup10 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIDCheque = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCuentaBancaria = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumeroCheque = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporte = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.LayoutControlGroup11 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup12 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.SPEI_CadenaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SPEI_CertificadoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SPEI_SelloPagoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SPEI_TipoCadenaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SPEI_ClaveRastreoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForSPEI_TipoCadena = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSPEI_Cadena = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSPEI_Certificado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSPEI_SelloPago = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSPEI_ClaveRastreo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.Valor2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup13 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForValor2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SuspendLayout()
        '
        'SYSAVIA
        '
        Me.SYSAVIA.DataSetName = "MbDataSet"
        Me.SYSAVIA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CHEQUESBindingSource
        '
        Me.CHEQUESBindingSource.DataMember = "CHEQUES"
        Me.CHEQUESBindingSource.DataSource = Me.SYSAVIA
        '
        'ListadoPagosBindingSource
        '
        Me.ListadoPagosBindingSource.DataMember = "ListadoPagos"
        Me.ListadoPagosBindingSource.DataSource = Me.SYSAVIA
        '
        'TiposMovimientoBindingSource
        '
        Me.TiposMovimientoBindingSource.DataMember = "TiposMovimiento"
        Me.TiposMovimientoBindingSource.DataSource = Me.SYSAVIA
        '
        'BancosBindingSource
        '
        Me.BancosBindingSource.DataMember = "Bancos"
        Me.BancosBindingSource.DataSource = Me.SYSAVIA
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "BarStaticItem1"
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.Caption = "BarStaticItem2"
        '
        'Status
        '
        Me.Status.Caption = "Status"
        Me.Status.Edit = Me.RepositoryItemProgressBar1
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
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
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarStaticItem1, Me.BarStaticItem2, Me.Status, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem2, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem10, Me.BarButtonItem11})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemProgressBar1})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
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
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarStaticItem1, Me.BarStaticItem2})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.Status, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem2, Me.BarButtonItem5})
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem10, Me.BarButtonItem11})
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ListadoPagosBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colIDCheque, Me.colFecha, Me.GridColumn1, Me.colCuentaBancaria, Me.colNumeroCheque, Me.colImporte})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colIDCheque.FieldName = "IDCheque"
        Me.colIDCheque.VisibleIndex = 0
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.VisibleIndex = 1
        Me.colCuentaBancaria.FieldName = "CuentaBancaria"
        Me.colCuentaBancaria.VisibleIndex = 3
        Me.colNumeroCheque.FieldName = "NumeroCheque"
        Me.colNumeroCheque.VisibleIndex = 4
        Me.colImporte.FieldName = "Importe"
        Me.colImporte.VisibleIndex = 5
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Controls.Add(Me.SplitContainerControl1)
        Me.DataLayoutControl1.Controls.Add(Me.IDChequeTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ImporteCalcEdit)
        Me.DataLayoutControl1.Controls.Add(Me.BeneficiarioTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CuentaBancariaLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TipoMovimientoLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NumeroChequeTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDDocumentoSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaAutorizadoDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaFirmadoDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Categoria2TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Fecha1DateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Fecha2DateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NValor1SpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NValor2SpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaCobradoDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ConceptoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.EstadoRadioGroup)
        Me.DataLayoutControl1.Controls.Add(Me.TipoCambioTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.MonedaComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PolNumTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NumSucTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Temp_IDDocsTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NoContabilizadoCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.U_IDTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.MetodoPagoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ParcialidadTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CreatedByTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CreatedTimeDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AutorizadoPorTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FirmadoPorTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.BancoDestinoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CuentaBancariaDestinoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDChequeConcentradoraSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDDocumentoBachTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.U_IDDocumentoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TC_NombreTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TC_NumeroTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TC_CCVTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TC_PlazoMSISpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TC_TelefonoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TC_IdentificacionCliTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Valor1TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Valor6TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NValor3SpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NValor4SpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NValor5SpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.BValor1CheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.BValor2CheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.BValor3CheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Categoria1ComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TC_BancoComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.UUIDSATTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SelloSATTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaTimbradoDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CertificadoSATTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SelloTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CadenaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SPEI_CadenaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SPEI_CertificadoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SPEI_SelloPagoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SPEI_TipoCadenaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SPEI_ClaveRastreoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Valor2TextEdit)
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForIDCheque, Me.ItemForFecha, Me.ItemForImporte, Me.ItemForBeneficiario, Me.ItemForCuentaBancaria, Me.ItemForTipoMovimiento, Me.ItemForNumeroCheque, Me.ItemForIDDocumento, Me.ItemForFechaAutorizado, Me.ItemForFechaFirmado, Me.ItemForCategoria2, Me.ItemForFecha1, Me.ItemForFecha2, Me.ItemForNValor1, Me.ItemForNValor2, Me.ItemForFechaCobrado, Me.ItemForConcepto, Me.ItemForEstado, Me.ItemForTipoCambio, Me.ItemForMoneda, Me.ItemForPolNum, Me.ItemForNumSuc, Me.ItemForTemp_IDDocs, Me.ItemForNoContabilizado, Me.ItemForU_ID, Me.ItemForMetodoPago, Me.ItemForParcialidad, Me.ItemForCreatedBy, Me.ItemForCreatedTime, Me.ItemForAutorizadoPor, Me.ItemForFirmadoPor, Me.ItemForBancoDestino, Me.ItemForCuentaBancariaDestino, Me.ItemForIDChequeConcentradora, Me.ItemForIDDocumentoBach, Me.ItemForU_IDDocumento, Me.ItemForTC_Nombre, Me.ItemForTC_Numero, Me.ItemForTC_CCV, Me.ItemForTC_PlazoMSI, Me.ItemForTC_Telefono, Me.ItemForTC_IdentificacionCli, Me.ItemForValor1, Me.ItemForValor6, Me.ItemForNValor3, Me.ItemForNValor4, Me.ItemForNValor5, Me.ItemForBValor1, Me.ItemForBValor2, Me.ItemForBValor3, Me.ItemForCategoria1, Me.ItemForTC_Banco, Me.ItemForUUIDSAT, Me.ItemForSelloSAT, Me.ItemForFechaTimbrado, Me.ItemForCertificadoSAT, Me.ItemForSello, Me.ItemForCadena, Me.ItemForSPEI_Cadena, Me.ItemForSPEI_Certificado, Me.ItemForSPEI_SelloPago, Me.ItemForSPEI_TipoCadena, Me.ItemForSPEI_ClaveRastreo, Me.ItemForValor2})
        Me.ItemForIDCheque.Control = Me.IDChequeTextEdit
        Me.ItemForIDCheque.Location = New System.Drawing.Point(0, 0)
        Me.ItemForIDCheque.Name = "ItemForIDCheque"
        Me.ItemForIDCheque.Text = "IDCheque"
        Me.ItemForFecha.Control = Me.FechaDateEdit
        Me.ItemForFecha.Location = New System.Drawing.Point(0, 24)
        Me.ItemForFecha.Name = "ItemForFecha"
        Me.ItemForFecha.Text = "Fecha"
        Me.ItemForImporte.Control = Me.ImporteCalcEdit
        Me.ItemForImporte.Location = New System.Drawing.Point(0, 48)
        Me.ItemForImporte.Name = "ItemForImporte"
        Me.ItemForImporte.Text = "Importe"
        Me.ItemForBeneficiario.Control = Me.BeneficiarioTextEdit
        Me.ItemForBeneficiario.Location = New System.Drawing.Point(0, 72)
        Me.ItemForBeneficiario.Name = "ItemForBeneficiario"
        Me.ItemForBeneficiario.Text = "Beneficiario"
        Me.ItemForCuentaBancaria.Control = Me.CuentaBancariaLookUpEdit
        Me.ItemForCuentaBancaria.Location = New System.Drawing.Point(0, 96)
        Me.ItemForCuentaBancaria.Name = "ItemForCuentaBancaria"
        Me.ItemForCuentaBancaria.Text = "CuentaBancaria"
        Me.ItemForTipoMovimiento.Control = Me.TipoMovimientoLookUpEdit
        Me.ItemForTipoMovimiento.Location = New System.Drawing.Point(0, 120)
        Me.ItemForTipoMovimiento.Name = "ItemForTipoMovimiento"
        Me.ItemForTipoMovimiento.Text = "TipoMovimiento"
        Me.ItemForNumeroCheque.Control = Me.NumeroChequeTextEdit
        Me.ItemForNumeroCheque.Location = New System.Drawing.Point(0, 144)
        Me.ItemForNumeroCheque.Name = "ItemForNumeroCheque"
        Me.ItemForNumeroCheque.Text = "NumeroCheque"
        Me.ItemForIDDocumento.Control = Me.IDDocumentoSpinEdit
        Me.ItemForIDDocumento.Location = New System.Drawing.Point(0, 168)
        Me.ItemForIDDocumento.Name = "ItemForIDDocumento"
        Me.ItemForIDDocumento.Text = "IDDocumento"
        Me.ItemForFechaAutorizado.Control = Me.FechaAutorizadoDateEdit
        Me.ItemForFechaAutorizado.Location = New System.Drawing.Point(0, 192)
        Me.ItemForFechaAutorizado.Name = "ItemForFechaAutorizado"
        Me.ItemForFechaAutorizado.Text = "FechaAutorizado"
        Me.ItemForFechaFirmado.Control = Me.FechaFirmadoDateEdit
        Me.ItemForFechaFirmado.Location = New System.Drawing.Point(0, 216)
        Me.ItemForFechaFirmado.Name = "ItemForFechaFirmado"
        Me.ItemForFechaFirmado.Text = "FechaFirmado"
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
        Me.ItemForNValor1.Control = Me.NValor1SpinEdit
        Me.ItemForNValor1.Location = New System.Drawing.Point(0, 312)
        Me.ItemForNValor1.Name = "ItemForNValor1"
        Me.ItemForNValor1.Text = "NValor1"
        Me.ItemForNValor2.Control = Me.NValor2SpinEdit
        Me.ItemForNValor2.Location = New System.Drawing.Point(0, 336)
        Me.ItemForNValor2.Name = "ItemForNValor2"
        Me.ItemForNValor2.Text = "NValor2"
        Me.ItemForFechaCobrado.Control = Me.FechaCobradoDateEdit
        Me.ItemForFechaCobrado.Location = New System.Drawing.Point(0, 360)
        Me.ItemForFechaCobrado.Name = "ItemForFechaCobrado"
        Me.ItemForFechaCobrado.Text = "FechaCobrado"
        Me.ItemForConcepto.Control = Me.ConceptoTextEdit
        Me.ItemForConcepto.Location = New System.Drawing.Point(0, 384)
        Me.ItemForConcepto.Name = "ItemForConcepto"
        Me.ItemForConcepto.Text = "Concepto"
        Me.ItemForEstado.Control = Me.EstadoRadioGroup
        Me.ItemForEstado.Location = New System.Drawing.Point(0, 408)
        Me.ItemForEstado.Name = "ItemForEstado"
        Me.ItemForEstado.Text = "Estado"
        Me.ItemForTipoCambio.Control = Me.TipoCambioTextEdit
        Me.ItemForTipoCambio.Location = New System.Drawing.Point(0, 432)
        Me.ItemForTipoCambio.Name = "ItemForTipoCambio"
        Me.ItemForTipoCambio.Text = "TipoCambio"
        Me.ItemForMoneda.Control = Me.MonedaComboBoxEdit
        Me.ItemForMoneda.Location = New System.Drawing.Point(0, 456)
        Me.ItemForMoneda.Name = "ItemForMoneda"
        Me.ItemForMoneda.Text = "Moneda"
        Me.ItemForPolNum.Control = Me.PolNumTextEdit
        Me.ItemForPolNum.Location = New System.Drawing.Point(0, 480)
        Me.ItemForPolNum.Name = "ItemForPolNum"
        Me.ItemForPolNum.Text = "PolNum"
        Me.ItemForNumSuc.Control = Me.NumSucTextEdit
        Me.ItemForNumSuc.Location = New System.Drawing.Point(0, 504)
        Me.ItemForNumSuc.Name = "ItemForNumSuc"
        Me.ItemForNumSuc.Text = "NumSuc"
        Me.ItemForTemp_IDDocs.Control = Me.Temp_IDDocsTextEdit
        Me.ItemForTemp_IDDocs.Location = New System.Drawing.Point(0, 528)
        Me.ItemForTemp_IDDocs.Name = "ItemForTemp_IDDocs"
        Me.ItemForTemp_IDDocs.Text = "Temp_IDDocs"
        Me.ItemForNoContabilizado.Control = Me.NoContabilizadoCheckEdit
        Me.ItemForNoContabilizado.Location = New System.Drawing.Point(0, 552)
        Me.ItemForNoContabilizado.Name = "ItemForNoContabilizado"
        Me.ItemForNoContabilizado.Text = "NoContabilizado"
        Me.ItemForU_ID.Control = Me.U_IDTextEdit
        Me.ItemForU_ID.Location = New System.Drawing.Point(0, 576)
        Me.ItemForU_ID.Name = "ItemForU_ID"
        Me.ItemForU_ID.Text = "U_ID"
        Me.ItemForMetodoPago.Control = Me.MetodoPagoTextEdit
        Me.ItemForMetodoPago.Location = New System.Drawing.Point(0, 600)
        Me.ItemForMetodoPago.Name = "ItemForMetodoPago"
        Me.ItemForMetodoPago.Text = "MetodoPago"
        Me.ItemForParcialidad.Control = Me.ParcialidadTextEdit
        Me.ItemForParcialidad.Location = New System.Drawing.Point(0, 624)
        Me.ItemForParcialidad.Name = "ItemForParcialidad"
        Me.ItemForParcialidad.Text = "Parcialidad"
        Me.ItemForCreatedBy.Control = Me.CreatedByTextEdit
        Me.ItemForCreatedBy.Location = New System.Drawing.Point(0, 648)
        Me.ItemForCreatedBy.Name = "ItemForCreatedBy"
        Me.ItemForCreatedBy.Text = "CreatedBy"
        Me.ItemForCreatedTime.Control = Me.CreatedTimeDateEdit
        Me.ItemForCreatedTime.Location = New System.Drawing.Point(0, 672)
        Me.ItemForCreatedTime.Name = "ItemForCreatedTime"
        Me.ItemForCreatedTime.Text = "CreatedTime"
        Me.ItemForAutorizadoPor.Control = Me.AutorizadoPorTextEdit
        Me.ItemForAutorizadoPor.Location = New System.Drawing.Point(0, 696)
        Me.ItemForAutorizadoPor.Name = "ItemForAutorizadoPor"
        Me.ItemForAutorizadoPor.Text = "AutorizadoPor"
        Me.ItemForFirmadoPor.Control = Me.FirmadoPorTextEdit
        Me.ItemForFirmadoPor.Location = New System.Drawing.Point(0, 720)
        Me.ItemForFirmadoPor.Name = "ItemForFirmadoPor"
        Me.ItemForFirmadoPor.Text = "FirmadoPor"
        Me.ItemForBancoDestino.Control = Me.BancoDestinoTextEdit
        Me.ItemForBancoDestino.Location = New System.Drawing.Point(0, 744)
        Me.ItemForBancoDestino.Name = "ItemForBancoDestino"
        Me.ItemForBancoDestino.Text = "BancoDestino"
        Me.ItemForCuentaBancariaDestino.Control = Me.CuentaBancariaDestinoTextEdit
        Me.ItemForCuentaBancariaDestino.Location = New System.Drawing.Point(0, 768)
        Me.ItemForCuentaBancariaDestino.Name = "ItemForCuentaBancariaDestino"
        Me.ItemForCuentaBancariaDestino.Text = "CuentaBancariaDestino"
        Me.ItemForIDChequeConcentradora.Control = Me.IDChequeConcentradoraSpinEdit
        Me.ItemForIDChequeConcentradora.Location = New System.Drawing.Point(0, 792)
        Me.ItemForIDChequeConcentradora.Name = "ItemForIDChequeConcentradora"
        Me.ItemForIDChequeConcentradora.Text = "IDChequeConcentradora"
        Me.ItemForIDDocumentoBach.Control = Me.IDDocumentoBachTextEdit
        Me.ItemForIDDocumentoBach.Location = New System.Drawing.Point(0, 816)
        Me.ItemForIDDocumentoBach.Name = "ItemForIDDocumentoBach"
        Me.ItemForIDDocumentoBach.Text = "IDDocumentoBach"
        Me.ItemForU_IDDocumento.Control = Me.U_IDDocumentoTextEdit
        Me.ItemForU_IDDocumento.Location = New System.Drawing.Point(0, 840)
        Me.ItemForU_IDDocumento.Name = "ItemForU_IDDocumento"
        Me.ItemForU_IDDocumento.Text = "U_IDDocumento"
        Me.ItemForTC_Nombre.Control = Me.TC_NombreTextEdit
        Me.ItemForTC_Nombre.Location = New System.Drawing.Point(0, 864)
        Me.ItemForTC_Nombre.Name = "ItemForTC_Nombre"
        Me.ItemForTC_Nombre.Text = "TC_Nombre"
        Me.ItemForTC_Numero.Control = Me.TC_NumeroTextEdit
        Me.ItemForTC_Numero.Location = New System.Drawing.Point(0, 888)
        Me.ItemForTC_Numero.Name = "ItemForTC_Numero"
        Me.ItemForTC_Numero.Text = "TC_Numero"
        Me.ItemForTC_CCV.Control = Me.TC_CCVTextEdit
        Me.ItemForTC_CCV.Location = New System.Drawing.Point(0, 912)
        Me.ItemForTC_CCV.Name = "ItemForTC_CCV"
        Me.ItemForTC_CCV.Text = "TC_CCV"
        Me.ItemForTC_PlazoMSI.Control = Me.TC_PlazoMSISpinEdit
        Me.ItemForTC_PlazoMSI.Location = New System.Drawing.Point(0, 936)
        Me.ItemForTC_PlazoMSI.Name = "ItemForTC_PlazoMSI"
        Me.ItemForTC_PlazoMSI.Text = "TC_PlazoMSI"
        Me.ItemForTC_Telefono.Control = Me.TC_TelefonoTextEdit
        Me.ItemForTC_Telefono.Location = New System.Drawing.Point(0, 960)
        Me.ItemForTC_Telefono.Name = "ItemForTC_Telefono"
        Me.ItemForTC_Telefono.Text = "TC_Telefono"
        Me.ItemForTC_IdentificacionCli.Control = Me.TC_IdentificacionCliTextEdit
        Me.ItemForTC_IdentificacionCli.Location = New System.Drawing.Point(0, 984)
        Me.ItemForTC_IdentificacionCli.Name = "ItemForTC_IdentificacionCli"
        Me.ItemForTC_IdentificacionCli.Text = "TC_IdentificacionCli"
        Me.ItemForValor1.Control = Me.Valor1TextEdit
        Me.ItemForValor1.Location = New System.Drawing.Point(0, 1008)
        Me.ItemForValor1.Name = "ItemForValor1"
        Me.ItemForValor1.Text = "Valor1"
        Me.ItemForValor6.Control = Me.Valor6TextEdit
        Me.ItemForValor6.Location = New System.Drawing.Point(0, 1032)
        Me.ItemForValor6.Name = "ItemForValor6"
        Me.ItemForValor6.Text = "Valor6"
        Me.ItemForNValor3.Control = Me.NValor3SpinEdit
        Me.ItemForNValor3.Location = New System.Drawing.Point(0, 1056)
        Me.ItemForNValor3.Name = "ItemForNValor3"
        Me.ItemForNValor3.Text = "NValor3"
        Me.ItemForNValor4.Control = Me.NValor4SpinEdit
        Me.ItemForNValor4.Location = New System.Drawing.Point(0, 1080)
        Me.ItemForNValor4.Name = "ItemForNValor4"
        Me.ItemForNValor4.Text = "NValor4"
        Me.ItemForNValor5.Control = Me.NValor5SpinEdit
        Me.ItemForNValor5.Location = New System.Drawing.Point(0, 1104)
        Me.ItemForNValor5.Name = "ItemForNValor5"
        Me.ItemForNValor5.Text = "NValor5"
        Me.ItemForBValor1.Control = Me.BValor1CheckEdit
        Me.ItemForBValor1.Location = New System.Drawing.Point(0, 1128)
        Me.ItemForBValor1.Name = "ItemForBValor1"
        Me.ItemForBValor1.Text = "BValor1"
        Me.ItemForBValor2.Control = Me.BValor2CheckEdit
        Me.ItemForBValor2.Location = New System.Drawing.Point(0, 1152)
        Me.ItemForBValor2.Name = "ItemForBValor2"
        Me.ItemForBValor2.Text = "BValor2"
        Me.ItemForBValor3.Control = Me.BValor3CheckEdit
        Me.ItemForBValor3.Location = New System.Drawing.Point(0, 1176)
        Me.ItemForBValor3.Name = "ItemForBValor3"
        Me.ItemForBValor3.Text = "BValor3"
        Me.ItemForCategoria1.Control = Me.Categoria1ComboBoxEdit
        Me.ItemForCategoria1.Location = New System.Drawing.Point(0, 1200)
        Me.ItemForCategoria1.Name = "ItemForCategoria1"
        Me.ItemForCategoria1.Text = "Categoria1"
        Me.ItemForTC_Banco.Control = Me.TC_BancoComboBoxEdit
        Me.ItemForTC_Banco.Location = New System.Drawing.Point(0, 1224)
        Me.ItemForTC_Banco.Name = "ItemForTC_Banco"
        Me.ItemForTC_Banco.Text = "TC_Banco"
        Me.ItemForUUIDSAT.Control = Me.UUIDSATTextEdit
        Me.ItemForUUIDSAT.Location = New System.Drawing.Point(0, 1248)
        Me.ItemForUUIDSAT.Name = "ItemForUUIDSAT"
        Me.ItemForUUIDSAT.Text = "UUIDSAT"
        Me.ItemForSelloSAT.Control = Me.SelloSATTextEdit
        Me.ItemForSelloSAT.Location = New System.Drawing.Point(0, 1272)
        Me.ItemForSelloSAT.Name = "ItemForSelloSAT"
        Me.ItemForSelloSAT.Text = "SelloSAT"
        Me.ItemForFechaTimbrado.Control = Me.FechaTimbradoDateEdit
        Me.ItemForFechaTimbrado.Location = New System.Drawing.Point(0, 1296)
        Me.ItemForFechaTimbrado.Name = "ItemForFechaTimbrado"
        Me.ItemForFechaTimbrado.Text = "FechaTimbrado"
        Me.ItemForCertificadoSAT.Control = Me.CertificadoSATTextEdit
        Me.ItemForCertificadoSAT.Location = New System.Drawing.Point(0, 1320)
        Me.ItemForCertificadoSAT.Name = "ItemForCertificadoSAT"
        Me.ItemForCertificadoSAT.Text = "CertificadoSAT"
        Me.ItemForSello.Control = Me.SelloTextEdit
        Me.ItemForSello.Location = New System.Drawing.Point(0, 1344)
        Me.ItemForSello.Name = "ItemForSello"
        Me.ItemForSello.Text = "Sello"
        Me.ItemForCadena.Control = Me.CadenaTextEdit
        Me.ItemForCadena.Location = New System.Drawing.Point(0, 1368)
        Me.ItemForCadena.Name = "ItemForCadena"
        Me.ItemForCadena.Text = "Cadena"
        Me.ItemForSPEI_Cadena.Control = Me.SPEI_CadenaTextEdit
        Me.ItemForSPEI_Cadena.Location = New System.Drawing.Point(0, 1392)
        Me.ItemForSPEI_Cadena.Name = "ItemForSPEI_Cadena"
        Me.ItemForSPEI_Cadena.Text = "SPEI_Cadena"
        Me.ItemForSPEI_Certificado.Control = Me.SPEI_CertificadoTextEdit
        Me.ItemForSPEI_Certificado.Location = New System.Drawing.Point(0, 1416)
        Me.ItemForSPEI_Certificado.Name = "ItemForSPEI_Certificado"
        Me.ItemForSPEI_Certificado.Text = "SPEI_Certificado"
        Me.ItemForSPEI_SelloPago.Control = Me.SPEI_SelloPagoTextEdit
        Me.ItemForSPEI_SelloPago.Location = New System.Drawing.Point(0, 1440)
        Me.ItemForSPEI_SelloPago.Name = "ItemForSPEI_SelloPago"
        Me.ItemForSPEI_SelloPago.Text = "SPEI_SelloPago"
        Me.ItemForSPEI_TipoCadena.Control = Me.SPEI_TipoCadenaTextEdit
        Me.ItemForSPEI_TipoCadena.Location = New System.Drawing.Point(0, 1464)
        Me.ItemForSPEI_TipoCadena.Name = "ItemForSPEI_TipoCadena"
        Me.ItemForSPEI_TipoCadena.Text = "SPEI_TipoCadena"
        Me.ItemForSPEI_ClaveRastreo.Control = Me.SPEI_ClaveRastreoTextEdit
        Me.ItemForSPEI_ClaveRastreo.Location = New System.Drawing.Point(0, 1488)
        Me.ItemForSPEI_ClaveRastreo.Name = "ItemForSPEI_ClaveRastreo"
        Me.ItemForSPEI_ClaveRastreo.Text = "SPEI_ClaveRastreo"
        Me.ItemForValor2.Control = Me.Valor2TextEdit
        Me.ItemForValor2.Location = New System.Drawing.Point(0, 1512)
        Me.ItemForValor2.Name = "ItemForValor2"
        Me.ItemForValor2.Text = "Valor2"
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        Me.CuentaBancariaLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "CuentaBancaria", True))
        Me.TipoMovimientoLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "TipoMovimiento", True))
        Me.CreatedTimeDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "CreatedTime", True))
        Me.AutorizadoPorTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "AutorizadoPor", True))
        Me.FirmadoPorTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "FirmadoPor", True))
        Me.BancoDestinoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "BancoDestino", True))
        Me.CuentaBancariaDestinoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "CuentaBancariaDestino", True))
        Me.IDChequeConcentradoraSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "IDChequeConcentradora", True))
        Me.IDDocumentoBachTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "IDDocumentoBach", True))
        Me.U_IDDocumentoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "U_IDDocumento", True))
        Me.TC_NombreTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "TC_Nombre", True))
        Me.TC_NumeroTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "TC_Numero", True))
        Me.TC_CCVTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "TC_CCV", True))
        Me.TC_PlazoMSISpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "TC_PlazoMSI", True))
        Me.TC_TelefonoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "TC_Telefono", True))
        Me.TC_IdentificacionCliTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "TC_IdentificacionCli", True))
        Me.Valor1TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "Valor1", True))
        Me.Valor6TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "Valor6", True))
        Me.NValor3SpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "NValor3", True))
        Me.NValor4SpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "NValor4", True))
        Me.NValor5SpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "NValor5", True))
        Me.BValor1CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "BValor1", True))
        Me.BValor2CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "BValor2", True))
        Me.BValor3CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "BValor3", True))
        Me.TC_BancoComboBoxEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "TC_Banco", True))
        Me.UUIDSATTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "UUIDSAT", True))
        Me.SelloSATTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "SelloSAT", True))
        Me.FechaTimbradoDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "FechaTimbrado", True))
        Me.CertificadoSATTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "CertificadoSAT", True))
        Me.SelloTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "Sello", True))
        Me.CadenaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "Cadena", True))
        Me.SPEI_CadenaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "SPEI_Cadena", True))
        Me.SPEI_CertificadoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "SPEI_Certificado", True))
        Me.SPEI_SelloPagoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "SPEI_SelloPago", True))
        Me.SPEI_TipoCadenaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "SPEI_TipoCadena", True))
        Me.SPEI_ClaveRastreoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "SPEI_ClaveRastreo", True))
        Me.Valor2TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "Valor2", True))
        '
        'ClientPanel
        '
        Me.ClientPanel.Controls.Add(Me.DataLayoutControl1)
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientPanel.Name = "ClientPanel"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.IDChequeTextEdit.Name = "IDChequeTextEdit"
        Me.FechaDateEdit.Name = "FechaDateEdit"
        Me.ImporteCalcEdit.Name = "ImporteCalcEdit"
        Me.BeneficiarioTextEdit.Name = "BeneficiarioTextEdit"
        Me.CuentaBancariaLookUpEdit.Name = "CuentaBancariaLookUpEdit"
        Me.TipoMovimientoLookUpEdit.Name = "TipoMovimientoLookUpEdit"
        Me.NumeroChequeTextEdit.Name = "NumeroChequeTextEdit"
        Me.IDDocumentoSpinEdit.Name = "IDDocumentoSpinEdit"
        Me.FechaAutorizadoDateEdit.Name = "FechaAutorizadoDateEdit"
        Me.FechaFirmadoDateEdit.Name = "FechaFirmadoDateEdit"
        Me.Categoria2TextEdit.Name = "Categoria2TextEdit"
        Me.Fecha1DateEdit.Name = "Fecha1DateEdit"
        Me.Fecha2DateEdit.Name = "Fecha2DateEdit"
        Me.NValor1SpinEdit.Name = "NValor1SpinEdit"
        Me.NValor2SpinEdit.Name = "NValor2SpinEdit"
        Me.FechaCobradoDateEdit.Name = "FechaCobradoDateEdit"
        Me.ConceptoTextEdit.Name = "ConceptoTextEdit"
        Me.EstadoRadioGroup.Name = "EstadoRadioGroup"
        Me.TipoCambioTextEdit.Name = "TipoCambioTextEdit"
        Me.MonedaComboBoxEdit.Name = "MonedaComboBoxEdit"
        Me.PolNumTextEdit.Name = "PolNumTextEdit"
        Me.NumSucTextEdit.Name = "NumSucTextEdit"
        Me.Temp_IDDocsTextEdit.Name = "Temp_IDDocsTextEdit"
        Me.NoContabilizadoCheckEdit.Name = "NoContabilizadoCheckEdit"
        Me.NoContabilizadoCheckEdit.Text = "NoContabilizadoCheckEdit"
        Me.U_IDTextEdit.Name = "U_IDTextEdit"
        Me.MetodoPagoTextEdit.Name = "MetodoPagoTextEdit"
        Me.ParcialidadTextEdit.Name = "ParcialidadTextEdit"
        Me.CreatedByTextEdit.Name = "CreatedByTextEdit"
        Me.CreatedTimeDateEdit.Name = "CreatedTimeDateEdit"
        Me.AutorizadoPorTextEdit.Name = "AutorizadoPorTextEdit"
        Me.FirmadoPorTextEdit.Name = "FirmadoPorTextEdit"
        Me.BancoDestinoTextEdit.Name = "BancoDestinoTextEdit"
        Me.CuentaBancariaDestinoTextEdit.Name = "CuentaBancariaDestinoTextEdit"
        Me.IDChequeConcentradoraSpinEdit.Name = "IDChequeConcentradoraSpinEdit"
        Me.IDDocumentoBachTextEdit.Name = "IDDocumentoBachTextEdit"
        Me.U_IDDocumentoTextEdit.Name = "U_IDDocumentoTextEdit"
        Me.TC_NombreTextEdit.Name = "TC_NombreTextEdit"
        Me.TC_NumeroTextEdit.Name = "TC_NumeroTextEdit"
        Me.TC_CCVTextEdit.Name = "TC_CCVTextEdit"
        Me.TC_PlazoMSISpinEdit.Name = "TC_PlazoMSISpinEdit"
        Me.TC_TelefonoTextEdit.Name = "TC_TelefonoTextEdit"
        Me.TC_IdentificacionCliTextEdit.Name = "TC_IdentificacionCliTextEdit"
        Me.Valor1TextEdit.Name = "Valor1TextEdit"
        Me.Valor6TextEdit.Name = "Valor6TextEdit"
        Me.NValor3SpinEdit.Name = "NValor3SpinEdit"
        Me.NValor4SpinEdit.Name = "NValor4SpinEdit"
        Me.NValor5SpinEdit.Name = "NValor5SpinEdit"
        Me.BValor1CheckEdit.Name = "BValor1CheckEdit"
        Me.BValor1CheckEdit.Text = "BValor1CheckEdit"
        Me.BValor2CheckEdit.Name = "BValor2CheckEdit"
        Me.BValor2CheckEdit.Text = "BValor2CheckEdit"
        Me.BValor3CheckEdit.Name = "BValor3CheckEdit"
        Me.BValor3CheckEdit.Text = "BValor3CheckEdit"
        Me.Categoria1ComboBoxEdit.Name = "Categoria1ComboBoxEdit"
        Me.TC_BancoComboBoxEdit.Name = "TC_BancoComboBoxEdit"
        Me.UUIDSATTextEdit.Name = "UUIDSATTextEdit"
        Me.SelloSATTextEdit.Name = "SelloSATTextEdit"
        Me.FechaTimbradoDateEdit.Name = "FechaTimbradoDateEdit"
        Me.CertificadoSATTextEdit.Name = "CertificadoSATTextEdit"
        Me.SelloTextEdit.Name = "SelloTextEdit"
        Me.CadenaTextEdit.Name = "CadenaTextEdit"
        Me.SPEI_CadenaTextEdit.Name = "SPEI_CadenaTextEdit"
        Me.SPEI_CertificadoTextEdit.Name = "SPEI_CertificadoTextEdit"
        Me.SPEI_SelloPagoTextEdit.Name = "SPEI_SelloPagoTextEdit"
        Me.SPEI_TipoCadenaTextEdit.Name = "SPEI_TipoCadenaTextEdit"
        Me.SPEI_ClaveRastreoTextEdit.Name = "SPEI_ClaveRastreoTextEdit"
        Me.Valor2TextEdit.Name = "Valor2TextEdit"
        '
        'ChequeForm3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "ChequeForm3"
        Me.Text = "ChequeForm3"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents CHEQUESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents IDChequeTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ImporteCalcEdit As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents BeneficiarioTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CuentaBancariaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TipoMovimientoLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents NumeroChequeTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDDocumentoSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents FechaAutorizadoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaFirmadoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Categoria2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Fecha1DateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Fecha2DateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents NValor1SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents NValor2SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents FechaCobradoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ConceptoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EstadoRadioGroup As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents TipoCambioTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MonedaComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents PolNumTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForIDDocumento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaAutorizado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaFirmado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCategoria1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCategoria2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFecha1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFecha2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaCobrado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDCheque As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFecha As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNumSuc As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForImporte As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBeneficiario As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCuentaBancaria As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTipoMovimiento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNumeroCheque As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForConcepto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEstado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTipoCambio As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForMoneda As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPolNum As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents ListadoPagosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NumSucTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CargaAsync As System.ComponentModel.BackgroundWorker
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents TiposMovimientoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BancosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Temp_IDDocsTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NoContabilizadoCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents U_IDTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MetodoPagoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ParcialidadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CreatedByTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CreatedTimeDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents AutorizadoPorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FirmadoPorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BancoDestinoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CuentaBancariaDestinoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDChequeConcentradoraSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents IDDocumentoBachTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents U_IDDocumentoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TC_NombreTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TC_NumeroTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TC_CCVTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TC_PlazoMSISpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents TC_TelefonoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TC_IdentificacionCliTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Valor1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Valor6TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NValor3SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents NValor4SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents NValor5SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents BValor1CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BValor2CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BValor3CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForTemp_IDDocs As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNoContabilizado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForU_ID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForMetodoPago As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForParcialidad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCreatedBy As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCreatedTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAutorizadoPor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFirmadoPor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBancoDestino As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCuentaBancariaDestino As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDChequeConcentradora As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDDocumentoBach As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForU_IDDocumento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTC_Nombre As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTC_Banco As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTC_Numero As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForTC_CCV As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTC_PlazoMSI As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTC_Telefono As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTC_IdentificacionCli As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForValor1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForValor6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBValor1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBValor2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBValor3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Categoria1ComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents TC_BancoComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents UUIDSATTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SelloSATTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaTimbradoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents CertificadoSATTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SelloTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CadenaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup9 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForUUIDSAT As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSelloSAT As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaTimbrado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCertificadoSAT As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSello As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCadena As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup10 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDCheque As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaBancaria As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumeroCheque As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporte As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents LayoutControlGroup11 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup12 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents SPEI_CadenaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SPEI_CertificadoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SPEI_SelloPagoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SPEI_TipoCadenaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SPEI_ClaveRastreoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForSPEI_TipoCadena As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSPEI_Cadena As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSPEI_Certificado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSPEI_SelloPago As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSPEI_ClaveRastreo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Valor2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup13 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForValor2 As DevExpress.XtraLayout.LayoutControlItem
End Class
End Namespace
