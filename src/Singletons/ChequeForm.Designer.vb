Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChequeForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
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
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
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
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ListadoPagosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colImporte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCheque = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCuentaBancaria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumeroCheque = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.Categoria1ComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Temp_IDDocsTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NoContabilizadoCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.U_IDTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.MetodoPagoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ParcialidadTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CreatedByTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CreatedTimeDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.AutorizadoPorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FirmadoPorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForTemp_IDDocs = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNoContabilizado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForU_ID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForMetodoPago = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForParcialidad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCreatedBy = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCreatedTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAutorizadoPor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFirmadoPor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.CuentaBancariaDestinoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.BancoDestinoComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ItemForBancoDestino = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCuentaBancariaDestino = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup8 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.TotalComprobanciones = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.UUIDSATTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaTimbradoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.ItemForUUIDSAT = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaTimbrado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup9 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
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
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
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
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        '
        'TotalComprobanciones
        '
        Me.TotalComprobanciones.Caption = "TotalComprobanciones"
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
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarStaticItem1, Me.BarStaticItem2, Me.Status, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.TotalComprobanciones, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemProgressBar1})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3, Me.RibbonPageGroup4})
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
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarStaticItem1, Me.BarStaticItem2})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.Status, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.TotalComprobanciones, Me.BarButtonItem6})
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem7, Me.BarButtonItem8})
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colImporte, Me.colIDCheque, Me.colFecha, Me.colCuentaBancaria, Me.colNumeroCheque, Me.GridColumn1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colImporte.FieldName = "Importe"
        Me.colImporte.VisibleIndex = 0
        Me.colIDCheque.FieldName = "IDCheque"
        Me.colIDCheque.VisibleIndex = 1
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.VisibleIndex = 2
        Me.colCuentaBancaria.FieldName = "CuentaBancaria"
        Me.colCuentaBancaria.VisibleIndex = 3
        Me.colNumeroCheque.FieldName = "NumeroCheque"
        Me.colNumeroCheque.VisibleIndex = 4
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
        Me.DataLayoutControl1.Controls.Add(Me.Categoria1ComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Temp_IDDocsTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NoContabilizadoCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.U_IDTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.MetodoPagoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ParcialidadTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CreatedByTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CreatedTimeDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AutorizadoPorTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FirmadoPorTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CuentaBancariaDestinoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.BancoDestinoComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.UUIDSATTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaTimbradoDateEdit)
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForIDCheque, Me.ItemForFecha, Me.ItemForImporte, Me.ItemForBeneficiario, Me.ItemForCuentaBancaria, Me.ItemForTipoMovimiento, Me.ItemForNumeroCheque, Me.ItemForIDDocumento, Me.ItemForFechaAutorizado, Me.ItemForFechaFirmado, Me.ItemForCategoria2, Me.ItemForFecha1, Me.ItemForFecha2, Me.ItemForNValor1, Me.ItemForNValor2, Me.ItemForFechaCobrado, Me.ItemForConcepto, Me.ItemForEstado, Me.ItemForTipoCambio, Me.ItemForMoneda, Me.ItemForPolNum, Me.ItemForNumSuc, Me.ItemForCategoria1, Me.ItemForTemp_IDDocs, Me.ItemForNoContabilizado, Me.ItemForU_ID, Me.ItemForMetodoPago, Me.ItemForParcialidad, Me.ItemForCreatedBy, Me.ItemForCreatedTime, Me.ItemForAutorizadoPor, Me.ItemForFirmadoPor, Me.ItemForCuentaBancariaDestino, Me.ItemForBancoDestino, Me.ItemForUUIDSAT, Me.ItemForFechaTimbrado})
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
        Me.ItemForCategoria1.Control = Me.Categoria1ComboBoxEdit
        Me.ItemForCategoria1.Location = New System.Drawing.Point(0, 528)
        Me.ItemForCategoria1.Name = "ItemForCategoria1"
        Me.ItemForCategoria1.Text = "Categoria1"
        Me.ItemForTemp_IDDocs.Control = Me.Temp_IDDocsTextEdit
        Me.ItemForTemp_IDDocs.Location = New System.Drawing.Point(0, 552)
        Me.ItemForTemp_IDDocs.Name = "ItemForTemp_IDDocs"
        Me.ItemForTemp_IDDocs.Text = "Temp_IDDocs"
        Me.ItemForNoContabilizado.Control = Me.NoContabilizadoCheckEdit
        Me.ItemForNoContabilizado.Location = New System.Drawing.Point(0, 576)
        Me.ItemForNoContabilizado.Name = "ItemForNoContabilizado"
        Me.ItemForNoContabilizado.Text = "NoContabilizado"
        Me.ItemForU_ID.Control = Me.U_IDTextEdit
        Me.ItemForU_ID.Location = New System.Drawing.Point(0, 600)
        Me.ItemForU_ID.Name = "ItemForU_ID"
        Me.ItemForU_ID.Text = "U_ID"
        Me.ItemForMetodoPago.Control = Me.MetodoPagoTextEdit
        Me.ItemForMetodoPago.Location = New System.Drawing.Point(0, 624)
        Me.ItemForMetodoPago.Name = "ItemForMetodoPago"
        Me.ItemForMetodoPago.Text = "MetodoPago"
        Me.ItemForParcialidad.Control = Me.ParcialidadTextEdit
        Me.ItemForParcialidad.Location = New System.Drawing.Point(0, 648)
        Me.ItemForParcialidad.Name = "ItemForParcialidad"
        Me.ItemForParcialidad.Text = "Parcialidad"
        Me.ItemForCreatedBy.Control = Me.CreatedByTextEdit
        Me.ItemForCreatedBy.Location = New System.Drawing.Point(0, 672)
        Me.ItemForCreatedBy.Name = "ItemForCreatedBy"
        Me.ItemForCreatedBy.Text = "CreatedBy"
        Me.ItemForCreatedTime.Control = Me.CreatedTimeDateEdit
        Me.ItemForCreatedTime.Location = New System.Drawing.Point(0, 696)
        Me.ItemForCreatedTime.Name = "ItemForCreatedTime"
        Me.ItemForCreatedTime.Text = "CreatedTime"
        Me.ItemForAutorizadoPor.Control = Me.AutorizadoPorTextEdit
        Me.ItemForAutorizadoPor.Location = New System.Drawing.Point(0, 720)
        Me.ItemForAutorizadoPor.Name = "ItemForAutorizadoPor"
        Me.ItemForAutorizadoPor.Text = "AutorizadoPor"
        Me.ItemForFirmadoPor.Control = Me.FirmadoPorTextEdit
        Me.ItemForFirmadoPor.Location = New System.Drawing.Point(0, 744)
        Me.ItemForFirmadoPor.Name = "ItemForFirmadoPor"
        Me.ItemForFirmadoPor.Text = "FirmadoPor"
        Me.ItemForCuentaBancariaDestino.Control = Me.CuentaBancariaDestinoTextEdit
        Me.ItemForCuentaBancariaDestino.Location = New System.Drawing.Point(0, 768)
        Me.ItemForCuentaBancariaDestino.Name = "ItemForCuentaBancariaDestino"
        Me.ItemForCuentaBancariaDestino.Text = "CuentaBancariaDestino"
        Me.ItemForBancoDestino.Control = Me.BancoDestinoComboBoxEdit
        Me.ItemForBancoDestino.Location = New System.Drawing.Point(0, 792)
        Me.ItemForBancoDestino.Name = "ItemForBancoDestino"
        Me.ItemForBancoDestino.Text = "BancoDestino"
        Me.ItemForUUIDSAT.Control = Me.UUIDSATTextEdit
        Me.ItemForUUIDSAT.Location = New System.Drawing.Point(0, 816)
        Me.ItemForUUIDSAT.Name = "ItemForUUIDSAT"
        Me.ItemForUUIDSAT.Text = "UUIDSAT"
        Me.ItemForFechaTimbrado.Control = Me.FechaTimbradoDateEdit
        Me.ItemForFechaTimbrado.Location = New System.Drawing.Point(0, 840)
        Me.ItemForFechaTimbrado.Name = "ItemForFechaTimbrado"
        Me.ItemForFechaTimbrado.Text = "FechaTimbrado"
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        Me.CuentaBancariaLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "CuentaBancaria", True))
        Me.TipoMovimientoLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "TipoMovimiento", True))
        Me.CreatedTimeDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "CreatedTime", True))
        Me.AutorizadoPorTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "AutorizadoPor", True))
        Me.FirmadoPorTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "FirmadoPor", True))
        Me.CuentaBancariaDestinoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "CuentaBancariaDestino", True))
        Me.BancoDestinoComboBoxEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "BancoDestino", True))
        Me.UUIDSATTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "UUIDSAT", True))
        Me.FechaTimbradoDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CHEQUESBindingSource, "FechaTimbrado", True))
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
        Me.Categoria1ComboBoxEdit.Name = "Categoria1ComboBoxEdit"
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
        Me.CuentaBancariaDestinoTextEdit.Name = "CuentaBancariaDestinoTextEdit"
        Me.BancoDestinoComboBoxEdit.Name = "BancoDestinoComboBoxEdit"
        Me.UUIDSATTextEdit.Name = "UUIDSATTextEdit"
        Me.FechaTimbradoDateEdit.Name = "FechaTimbradoDateEdit"
        '
        'ChequeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "ChequeForm"
        Me.Text = "ChequeForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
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
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ListadoPagosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colImporte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCheque As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCuentaBancaria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumeroCheque As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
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
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Categoria1ComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Temp_IDDocsTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NoContabilizadoCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents U_IDTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MetodoPagoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ParcialidadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CreatedByTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CreatedTimeDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents AutorizadoPorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FirmadoPorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForTemp_IDDocs As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNoContabilizado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForU_ID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForMetodoPago As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForParcialidad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCreatedBy As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCreatedTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAutorizadoPor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFirmadoPor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents CuentaBancariaDestinoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BancoDestinoComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ItemForBancoDestino As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCuentaBancariaDestino As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TotalComprobanciones As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents UUIDSATTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaTimbradoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ItemForUUIDSAT As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaTimbrado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup9 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
