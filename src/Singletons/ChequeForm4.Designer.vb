Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChequeForm4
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
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.DesdeEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.HastaEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TELLAZA = New ElraDor.TELLAZA()
        Me.CHEQUESBindingSource = New BindingSource(Me.components)
        Me.colIDCheque = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colConcepto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBeneficiario = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBancoDestino = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCuentaBancariaDestino = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCuentaBancaria = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporte = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoMovimiento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCreatedTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDDocumento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSaldo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.AutorizacionesBinding = New BindingSource(Me.components)
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.FechaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.NumSucLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.ImporteSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.BeneficiarioTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CuentaBancariaLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.TipoMovimientoLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.NumeroChequeTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IDDocumentoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaAutorizadoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.FechaFirmadoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.Categoria2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Fecha1DateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.Fecha2DateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.NValor1SpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.NValor2SpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.ConceptoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.EstadoSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.TipoCambioSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.MonedaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PolNumTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaCobradoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.MetodoPagoComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.IDChequeSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.NoContabilizadoCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.U_IDTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NumeroChequeIntSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.ParcialidadTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CreatedByTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CreatedTimeDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.Temp_IDDocsTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.AutorizadoPorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FirmadoPorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PrintCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.SeleccionadoXCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.RFCTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CuentaBancariaDestinoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Categoria1ComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BancoDestinoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForIDDocumento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFecha1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFecha2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNValor1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNValor2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEstado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCategoria2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForMetodoPago = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNoContabilizado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForU_ID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNumeroChequeInt = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForParcialidad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCreatedBy = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCreatedTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTemp_IDDocs = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAutorizadoPor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFirmadoPor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPrint = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSeleccionadoX = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaAutorizado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaFirmado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForCuentaBancaria = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCategoria1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNumeroCheque = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForImporte = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForIDCheque = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPolNum = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFecha = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNumSuc = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForConcepto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForBeneficiario = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaCobrado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTipoMovimiento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForTipoCambio = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForMoneda = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForBancoDestino = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCuentaBancariaDestino = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForValor1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.StatusA = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.colCantidadPago = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.colStatusAutorizacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDChequePago = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.SucursalesBindingSource = New BindingSource(Me.components)
        Me.BancosBindingSource = New BindingSource(Me.components)
        Me.TiposMovimientoBindingSource = New BindingSource(Me.components)
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colNombreCliente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.SuspendLayout()
        '
        'TELLAZA
        '
        Me.TELLAZA.DataSetName = "TELLAZA"
        Me.TELLAZA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CHEQUESBindingSource
        '
        Me.CHEQUESBindingSource.DataMember = "CHEQUES"
        Me.CHEQUESBindingSource.DataSource = Me.TELLAZA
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
        'TiposMovimientoBindingSource
        '
        Me.TiposMovimientoBindingSource.DataMember = "TiposMovimiento"
        Me.TiposMovimientoBindingSource.DataSource = Me.TELLAZA
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'DesdeEdit
        '
        Me.DesdeEdit.Caption = "DesdeEdit"
        Me.DesdeEdit.Edit = Me.RepositoryItemDateEdit1
        '
        'HastaEdit
        '
        Me.HastaEdit.Caption = "HastaEdit"
        Me.HastaEdit.Edit = Me.RepositoryItemDateEdit2
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        '
        'StatusA
        '
        Me.StatusA.Caption = "StatusA"
        Me.StatusA.Edit = Me.RepositoryItemProgressBar1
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
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.DesdeEdit, Me.HastaEdit, Me.BarButtonItem2, Me.BarButtonItem3, Me.StatusA, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEdit1, Me.RepositoryItemDateEdit2, Me.RepositoryItemProgressBar1})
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
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.DesdeEdit, Me.HastaEdit, Me.BarButtonItem2})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem3, Me.StatusA, Me.BarButtonItem4})
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8})
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem9})
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.AddRange(New System.Windows.Forms.Control() {Me.barDockControlLeft, Me.barDockControlTop, Me.barDockControlBottom, Me.barDockControlRight})
        Me.BarManager1.Form = Me
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Manager = Me.BarManager1
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.CHEQUESBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colIDCheque, Me.colFecha, Me.colConcepto, Me.colBeneficiario, Me.colBancoDestino, Me.colCuentaBancariaDestino, Me.colCuentaBancaria, Me.colImporte, Me.colTipoMovimiento, Me.colCreatedBy, Me.colCreatedTime, Me.colIDDocumento, Me.colSaldo, Me.colCantidadPago, Me.colStatusAutorizacion, Me.colIDChequePago, Me.colNombreCliente})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colIDCheque.FieldName = "IDCheque"
        Me.colIDCheque.VisibleIndex = 0
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.VisibleIndex = 1
        Me.colConcepto.FieldName = "Concepto"
        Me.colConcepto.VisibleIndex = 2
        Me.colBeneficiario.FieldName = "Beneficiario"
        Me.colBeneficiario.VisibleIndex = 3
        Me.colBancoDestino.FieldName = "BancoDestino"
        Me.colBancoDestino.VisibleIndex = 4
        Me.colCuentaBancariaDestino.FieldName = "CuentaBancariaDestino"
        Me.colCuentaBancariaDestino.VisibleIndex = 5
        Me.colCuentaBancaria.FieldName = "CuentaBancaria"
        Me.colCuentaBancaria.VisibleIndex = 6
        Me.colImporte.FieldName = "Importe"
        Me.colImporte.VisibleIndex = 7
        Me.colTipoMovimiento.FieldName = "TipoMovimiento"
        Me.colTipoMovimiento.VisibleIndex = 8
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.VisibleIndex = 9
        Me.colCreatedTime.FieldName = "CreatedTime"
        Me.colCreatedTime.VisibleIndex = 10
        Me.colIDDocumento.FieldName = "IDDocumento"
        Me.colIDDocumento.VisibleIndex = 11
        Me.colSaldo.FieldName = "Saldo"
        Me.colSaldo.VisibleIndex = 12
        Me.colCantidadPago.FieldName = "CantidadPago"
        Me.colCantidadPago.VisibleIndex = 13
        Me.colStatusAutorizacion.FieldName = "StatusAutorizacion"
        Me.colStatusAutorizacion.VisibleIndex = 14
        Me.colIDChequePago.FieldName = "IDChequePago"
        Me.colIDChequePago.VisibleIndex = 15
        Me.colNombreCliente.FieldName = "NombreCliente"
        Me.colNombreCliente.VisibleIndex = 16
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Controls.Add(Me.FechaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NumSucLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ImporteSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.BeneficiarioTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CuentaBancariaLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TipoMovimientoLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NumeroChequeTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDDocumentoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaAutorizadoDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaFirmadoDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Categoria2TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Fecha1DateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Fecha2DateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NValor1SpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NValor2SpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ConceptoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.EstadoSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TipoCambioSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.MonedaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PolNumTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaCobradoDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.MetodoPagoComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDChequeSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NoContabilizadoCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.U_IDTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NumeroChequeIntSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ParcialidadTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CreatedByTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CreatedTimeDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Temp_IDDocsTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AutorizadoPorTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FirmadoPorTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PrintCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SeleccionadoXCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RFCTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CuentaBancariaDestinoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Categoria1ComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.BancoDestinoTextEdit)
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForFecha, Me.ItemForNumSuc, Me.ItemForImporte, Me.ItemForBeneficiario, Me.ItemForCuentaBancaria, Me.ItemForTipoMovimiento, Me.ItemForNumeroCheque, Me.ItemForIDDocumento, Me.ItemForFechaAutorizado, Me.ItemForFechaFirmado, Me.ItemForCategoria2, Me.ItemForFecha1, Me.ItemForFecha2, Me.ItemForNValor1, Me.ItemForNValor2, Me.ItemForConcepto, Me.ItemForEstado, Me.ItemForTipoCambio, Me.ItemForMoneda, Me.ItemForPolNum, Me.ItemForFechaCobrado, Me.ItemForMetodoPago, Me.ItemForIDCheque, Me.ItemForNoContabilizado, Me.ItemForU_ID, Me.ItemForNumeroChequeInt, Me.ItemForParcialidad, Me.ItemForCreatedBy, Me.ItemForCreatedTime, Me.ItemForTemp_IDDocs, Me.ItemForAutorizadoPor, Me.ItemForFirmadoPor, Me.ItemForPrint, Me.ItemForSeleccionadoX, Me.ItemForCuentaBancariaDestino, Me.ItemForCategoria1, Me.ItemForBancoDestino})
        Me.ItemForFecha.Control = Me.FechaDateEdit
        Me.ItemForFecha.Location = New System.Drawing.Point(0, 0)
        Me.ItemForFecha.Name = "ItemForFecha"
        Me.ItemForFecha.Text = "Fecha"
        Me.ItemForNumSuc.Control = Me.NumSucLookUpEdit
        Me.ItemForNumSuc.Location = New System.Drawing.Point(0, 24)
        Me.ItemForNumSuc.Name = "ItemForNumSuc"
        Me.ItemForNumSuc.Text = "NumSuc"
        Me.ItemForImporte.Control = Me.ImporteSpinEdit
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
        Me.ItemForIDDocumento.Control = Me.IDDocumentoTextEdit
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
        Me.ItemForConcepto.Control = Me.ConceptoTextEdit
        Me.ItemForConcepto.Location = New System.Drawing.Point(0, 360)
        Me.ItemForConcepto.Name = "ItemForConcepto"
        Me.ItemForConcepto.Text = "Concepto"
        Me.ItemForEstado.Control = Me.EstadoSpinEdit
        Me.ItemForEstado.Location = New System.Drawing.Point(0, 384)
        Me.ItemForEstado.Name = "ItemForEstado"
        Me.ItemForEstado.Text = "Estado"
        Me.ItemForTipoCambio.Control = Me.TipoCambioSpinEdit
        Me.ItemForTipoCambio.Location = New System.Drawing.Point(0, 408)
        Me.ItemForTipoCambio.Name = "ItemForTipoCambio"
        Me.ItemForTipoCambio.Text = "TipoCambio"
        Me.ItemForMoneda.Control = Me.MonedaTextEdit
        Me.ItemForMoneda.Location = New System.Drawing.Point(0, 432)
        Me.ItemForMoneda.Name = "ItemForMoneda"
        Me.ItemForMoneda.Text = "Moneda"
        Me.ItemForPolNum.Control = Me.PolNumTextEdit
        Me.ItemForPolNum.Location = New System.Drawing.Point(0, 456)
        Me.ItemForPolNum.Name = "ItemForPolNum"
        Me.ItemForPolNum.Text = "PolNum"
        Me.ItemForFechaCobrado.Control = Me.FechaCobradoDateEdit
        Me.ItemForFechaCobrado.Location = New System.Drawing.Point(0, 480)
        Me.ItemForFechaCobrado.Name = "ItemForFechaCobrado"
        Me.ItemForFechaCobrado.Text = "FechaCobrado"
        Me.ItemForMetodoPago.Control = Me.MetodoPagoComboBoxEdit
        Me.ItemForMetodoPago.Location = New System.Drawing.Point(0, 504)
        Me.ItemForMetodoPago.Name = "ItemForMetodoPago"
        Me.ItemForMetodoPago.Text = "MetodoPago"
        Me.ItemForIDCheque.Control = Me.IDChequeSpinEdit
        Me.ItemForIDCheque.Location = New System.Drawing.Point(0, 528)
        Me.ItemForIDCheque.Name = "ItemForIDCheque"
        Me.ItemForIDCheque.Text = "IDCheque"
        Me.ItemForNoContabilizado.Control = Me.NoContabilizadoCheckEdit
        Me.ItemForNoContabilizado.Location = New System.Drawing.Point(0, 552)
        Me.ItemForNoContabilizado.Name = "ItemForNoContabilizado"
        Me.ItemForNoContabilizado.Text = "NoContabilizado"
        Me.ItemForU_ID.Control = Me.U_IDTextEdit
        Me.ItemForU_ID.Location = New System.Drawing.Point(0, 576)
        Me.ItemForU_ID.Name = "ItemForU_ID"
        Me.ItemForU_ID.Text = "U_ID"
        Me.ItemForNumeroChequeInt.Control = Me.NumeroChequeIntSpinEdit
        Me.ItemForNumeroChequeInt.Location = New System.Drawing.Point(0, 600)
        Me.ItemForNumeroChequeInt.Name = "ItemForNumeroChequeInt"
        Me.ItemForNumeroChequeInt.Text = "NumeroChequeInt"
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
        Me.ItemForCuentaBancariaDestino.Control = Me.CuentaBancariaDestinoTextEdit
        Me.ItemForCuentaBancariaDestino.Location = New System.Drawing.Point(0, 816)
        Me.ItemForCuentaBancariaDestino.Name = "ItemForCuentaBancariaDestino"
        Me.ItemForCuentaBancariaDestino.Text = "CuentaBancariaDestino"
        Me.ItemForCategoria1.Control = Me.Categoria1ComboBoxEdit
        Me.ItemForCategoria1.Location = New System.Drawing.Point(0, 840)
        Me.ItemForCategoria1.Name = "ItemForCategoria1"
        Me.ItemForCategoria1.Text = "Categoria1"
        Me.ItemForBancoDestino.Control = Me.BancoDestinoTextEdit
        Me.ItemForBancoDestino.Location = New System.Drawing.Point(0, 864)
        Me.ItemForBancoDestino.Name = "ItemForBancoDestino"
        Me.ItemForBancoDestino.Text = "BancoDestino"
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataLayoutControl1.Height = 200
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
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
        Me.DockPanel2_Container.Controls.Add(Me.GridControl1)
        Me.DockPanel2_Container.Controls.Add(Me.DataLayoutControl1)
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.FechaDateEdit.Name = "FechaDateEdit"
        Me.NumSucLookUpEdit.Name = "NumSucLookUpEdit"
        Me.ImporteSpinEdit.Name = "ImporteSpinEdit"
        Me.BeneficiarioTextEdit.Name = "BeneficiarioTextEdit"
        Me.CuentaBancariaLookUpEdit.Name = "CuentaBancariaLookUpEdit"
        Me.TipoMovimientoLookUpEdit.Name = "TipoMovimientoLookUpEdit"
        Me.NumeroChequeTextEdit.Name = "NumeroChequeTextEdit"
        Me.IDDocumentoTextEdit.Name = "IDDocumentoTextEdit"
        Me.FechaAutorizadoDateEdit.Name = "FechaAutorizadoDateEdit"
        Me.FechaFirmadoDateEdit.Name = "FechaFirmadoDateEdit"
        Me.Categoria2TextEdit.Name = "Categoria2TextEdit"
        Me.Fecha1DateEdit.Name = "Fecha1DateEdit"
        Me.Fecha2DateEdit.Name = "Fecha2DateEdit"
        Me.NValor1SpinEdit.Name = "NValor1SpinEdit"
        Me.NValor2SpinEdit.Name = "NValor2SpinEdit"
        Me.ConceptoTextEdit.Name = "ConceptoTextEdit"
        Me.EstadoSpinEdit.Name = "EstadoSpinEdit"
        Me.TipoCambioSpinEdit.Name = "TipoCambioSpinEdit"
        Me.MonedaTextEdit.Name = "MonedaTextEdit"
        Me.PolNumTextEdit.Name = "PolNumTextEdit"
        Me.FechaCobradoDateEdit.Name = "FechaCobradoDateEdit"
        Me.MetodoPagoComboBoxEdit.Name = "MetodoPagoComboBoxEdit"
        Me.IDChequeSpinEdit.Name = "IDChequeSpinEdit"
        Me.NoContabilizadoCheckEdit.Name = "NoContabilizadoCheckEdit"
        Me.NoContabilizadoCheckEdit.Text = "NoContabilizadoCheckEdit"
        Me.U_IDTextEdit.Name = "U_IDTextEdit"
        Me.NumeroChequeIntSpinEdit.Name = "NumeroChequeIntSpinEdit"
        Me.ParcialidadTextEdit.Name = "ParcialidadTextEdit"
        Me.CreatedByTextEdit.Name = "CreatedByTextEdit"
        Me.CreatedTimeDateEdit.Name = "CreatedTimeDateEdit"
        Me.Temp_IDDocsTextEdit.Name = "Temp_IDDocsTextEdit"
        Me.AutorizadoPorTextEdit.Name = "AutorizadoPorTextEdit"
        Me.FirmadoPorTextEdit.Name = "FirmadoPorTextEdit"
        Me.PrintCheckEdit.Name = "PrintCheckEdit"
        Me.PrintCheckEdit.Text = "PrintCheckEdit"
        Me.SeleccionadoXCheckEdit.Name = "SeleccionadoXCheckEdit"
        Me.SeleccionadoXCheckEdit.Text = "SeleccionadoXCheckEdit"
        Me.RFCTextEdit.Name = "RFCTextEdit"
        Me.CuentaBancariaDestinoTextEdit.Name = "CuentaBancariaDestinoTextEdit"
        Me.Categoria1ComboBoxEdit.Name = "Categoria1ComboBoxEdit"
        Me.BancoDestinoTextEdit.Name = "BancoDestinoTextEdit"
        '
        'ChequeForm4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "ChequeForm4"
        Me.Text = "ChequeForm4"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DesdeEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents HastaEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TELLAZA As ElraDor.TELLAZA
    Friend WithEvents CHEQUESBindingSource As BindingSource
    Friend WithEvents colIDCheque As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colConcepto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBeneficiario As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBancoDestino As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaBancariaDestino As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaBancaria As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporte As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoMovimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreatedTime As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSaldo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents AutorizacionesBinding As BindingSource
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents FechaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents NumSucLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ImporteSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents BeneficiarioTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CuentaBancariaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TipoMovimientoLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents NumeroChequeTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDDocumentoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaAutorizadoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaFirmadoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Categoria2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Fecha1DateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Fecha2DateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents NValor1SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents NValor2SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ConceptoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EstadoSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents TipoCambioSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents MonedaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PolNumTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaCobradoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents MetodoPagoComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents IDChequeSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents NoContabilizadoCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents U_IDTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NumeroChequeIntSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ParcialidadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CreatedByTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CreatedTimeDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Temp_IDDocsTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AutorizadoPorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FirmadoPorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PrintCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SeleccionadoXCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RFCTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CuentaBancariaDestinoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Categoria1ComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BancoDestinoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForIDDocumento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFecha1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFecha2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEstado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCategoria2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForMetodoPago As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNoContabilizado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForU_ID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNumeroChequeInt As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForParcialidad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCreatedBy As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCreatedTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTemp_IDDocs As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAutorizadoPor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFirmadoPor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPrint As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSeleccionadoX As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaAutorizado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaFirmado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForCuentaBancaria As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCategoria1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNumeroCheque As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForImporte As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDCheque As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPolNum As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFecha As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNumSuc As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForConcepto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBeneficiario As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaCobrado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTipoMovimiento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForTipoCambio As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForMoneda As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForBancoDestino As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCuentaBancariaDestino As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForValor1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StatusA As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents colCantidadPago As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colStatusAutorizacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDChequePago As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents SucursalesBindingSource As BindingSource
    Friend WithEvents BancosBindingSource As BindingSource
    Friend WithEvents TiposMovimientoBindingSource As BindingSource
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colNombreCliente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
