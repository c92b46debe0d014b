Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChequeForm6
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
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.DesdeEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.HastaEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SYSAVIA_CONTABILIDAD = New ElraDor.SYSAVIA_CONTABILIDAD()
        Me.CHEQUESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDCheque = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumSuc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImporte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCuentaBancaria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoMovimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumeroCheque = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaCobrado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNoContabilizado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colU_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumeroChequeInt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMetodoPago = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParcialidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTemp_IDDocs = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAutorizadoPor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFirmadoPor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrint = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSeleccionadoX = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBancoDestino = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCuentaBancariaDestino = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDChequeConcentradora = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDDocumentoBach = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBeneficiario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoria1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoria2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colConcepto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaAutorizado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaFirmado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDDocumento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMoneda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPolNum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoCambio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.colImporteDepositar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CobrosADepositarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colImporte1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCuentaBancaria1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumSuc1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.SucursalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BancosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.SplitContainerControl3 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.CHEQUESRelacionadosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDRel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDChequeCobro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDChequeDep = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoRelacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImporteDepositado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.SucursalEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.colNombreSucursal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SuspendLayout()
        '
        'SYSAVIA_CONTABILIDAD
        '
        Me.SYSAVIA_CONTABILIDAD.DataSetName = "SYSAVIA_CONTABILIDAD"
        Me.SYSAVIA_CONTABILIDAD.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CHEQUESBindingSource
        '
        Me.CHEQUESBindingSource.DataMember = "CHEQUES"
        Me.CHEQUESBindingSource.DataSource = Me.SYSAVIA_CONTABILIDAD
        '
        'CobrosADepositarBindingSource
        '
        Me.CobrosADepositarBindingSource.DataMember = "CobrosADepositar"
        Me.CobrosADepositarBindingSource.DataSource = Me.SYSAVIA_CONTABILIDAD
        '
        'BancosBindingSource
        '
        Me.BancosBindingSource.DataMember = "Bancos"
        Me.BancosBindingSource.DataSource = Me.SYSAVIA_CONTABILIDAD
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
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        '
        'HastaEdit
        '
        Me.HastaEdit.Caption = "HastaEdit"
        Me.HastaEdit.Edit = Me.RepositoryItemDateEdit2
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
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        '
        'SucursalEdit
        '
        Me.SucursalEdit.Caption = "SucursalEdit"
        Me.SucursalEdit.Edit = Me.RepositoryItemLookUpEdit3
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.DesdeEdit, Me.BarButtonItem2, Me.HastaEdit, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.SucursalEdit, Me.BarButtonItem10})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEdit1, Me.RepositoryItemDateEdit2, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemButtonEdit1})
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
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.DesdeEdit, Me.BarButtonItem2, Me.HastaEdit, Me.BarButtonItem3})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7})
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
        Me.RibbonPageGroup4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem8, Me.BarButtonItem9, Me.SucursalEdit, Me.BarButtonItem10})
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.CHEQUESBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.CobrosADepositarBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl2.Name = "GridControl2"
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.BancosBindingSource
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        Me.GridControl3.Name = "GridControl3"
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDCheque, Me.colFecha, Me.colNumSuc, Me.colImporte, Me.colCuentaBancaria, Me.colTipoMovimiento, Me.colNumeroCheque, Me.colFechaCobrado, Me.colNoContabilizado, Me.colU_ID, Me.colNumeroChequeInt, Me.colMetodoPago, Me.colParcialidad, Me.colCreatedBy, Me.colCreatedTime, Me.colTemp_IDDocs, Me.colAutorizadoPor, Me.colFirmadoPor, Me.colPrint, Me.colSeleccionadoX, Me.colBancoDestino, Me.colCuentaBancariaDestino, Me.colIDChequeConcentradora, Me.colIDDocumentoBach, Me.colBeneficiario, Me.colCategoria1, Me.colCategoria2, Me.colConcepto, Me.colEstado, Me.colFecha1, Me.colFecha2, Me.colFechaAutorizado, Me.colFechaFirmado, Me.colIDDocumento, Me.colMoneda, Me.colNValor2, Me.colNValor1, Me.colPolNum, Me.colTipoCambio, Me.colImporteDepositar, Me.colImporte1, Me.colCuentaBancaria1, Me.GridColumn1, Me.colNumSuc1, Me.GridColumn2})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.colIDCheque.FieldName = "IDCheque"
        Me.colIDCheque.VisibleIndex = 0
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.VisibleIndex = 1
        Me.colNumSuc.FieldName = "NumSuc"
        Me.colNumSuc.VisibleIndex = 2
        Me.colImporte.FieldName = "Importe"
        Me.colImporte.VisibleIndex = 3
        Me.colCuentaBancaria.FieldName = "CuentaBancaria"
        Me.colCuentaBancaria.VisibleIndex = 4
        Me.colTipoMovimiento.FieldName = "TipoMovimiento"
        Me.colTipoMovimiento.VisibleIndex = 5
        Me.colNumeroCheque.FieldName = "NumeroCheque"
        Me.colNumeroCheque.VisibleIndex = 6
        Me.colFechaCobrado.FieldName = "FechaCobrado"
        Me.colFechaCobrado.VisibleIndex = 7
        Me.colNoContabilizado.FieldName = "NoContabilizado"
        Me.colNoContabilizado.VisibleIndex = 8
        Me.colU_ID.FieldName = "U_ID"
        Me.colU_ID.VisibleIndex = 9
        Me.colNumeroChequeInt.FieldName = "NumeroChequeInt"
        Me.colNumeroChequeInt.VisibleIndex = 10
        Me.colMetodoPago.FieldName = "MetodoPago"
        Me.colMetodoPago.VisibleIndex = 11
        Me.colParcialidad.FieldName = "Parcialidad"
        Me.colParcialidad.VisibleIndex = 12
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.VisibleIndex = 13
        Me.colCreatedTime.FieldName = "CreatedTime"
        Me.colCreatedTime.VisibleIndex = 14
        Me.colTemp_IDDocs.FieldName = "Temp_IDDocs"
        Me.colTemp_IDDocs.VisibleIndex = 15
        Me.colAutorizadoPor.FieldName = "AutorizadoPor"
        Me.colAutorizadoPor.VisibleIndex = 16
        Me.colFirmadoPor.FieldName = "FirmadoPor"
        Me.colFirmadoPor.VisibleIndex = 17
        Me.colPrint.FieldName = "Print"
        Me.colPrint.VisibleIndex = 18
        Me.colSeleccionadoX.FieldName = "SeleccionadoX"
        Me.colSeleccionadoX.VisibleIndex = 19
        Me.colBancoDestino.FieldName = "BancoDestino"
        Me.colBancoDestino.VisibleIndex = 20
        Me.colCuentaBancariaDestino.FieldName = "CuentaBancariaDestino"
        Me.colCuentaBancariaDestino.VisibleIndex = 21
        Me.colIDChequeConcentradora.FieldName = "IDChequeConcentradora"
        Me.colIDChequeConcentradora.VisibleIndex = 22
        Me.colIDDocumentoBach.FieldName = "IDDocumentoBach"
        Me.colIDDocumentoBach.VisibleIndex = 23
        Me.colBeneficiario.FieldName = "Beneficiario"
        Me.colBeneficiario.VisibleIndex = 24
        Me.colCategoria1.FieldName = "Categoria1"
        Me.colCategoria1.VisibleIndex = 25
        Me.colCategoria2.FieldName = "Categoria2"
        Me.colCategoria2.VisibleIndex = 26
        Me.colConcepto.FieldName = "Concepto"
        Me.colConcepto.VisibleIndex = 27
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.VisibleIndex = 28
        Me.colFecha1.FieldName = "Fecha1"
        Me.colFecha1.VisibleIndex = 29
        Me.colFecha2.FieldName = "Fecha2"
        Me.colFecha2.VisibleIndex = 30
        Me.colFechaAutorizado.FieldName = "FechaAutorizado"
        Me.colFechaAutorizado.VisibleIndex = 31
        Me.colFechaFirmado.FieldName = "FechaFirmado"
        Me.colFechaFirmado.VisibleIndex = 32
        Me.colIDDocumento.FieldName = "IDDocumento"
        Me.colIDDocumento.VisibleIndex = 33
        Me.colMoneda.FieldName = "Moneda"
        Me.colMoneda.VisibleIndex = 34
        Me.colNValor2.FieldName = "NValor2"
        Me.colNValor2.VisibleIndex = 35
        Me.colNValor1.FieldName = "NValor1"
        Me.colNValor1.VisibleIndex = 36
        Me.colPolNum.FieldName = "PolNum"
        Me.colPolNum.VisibleIndex = 37
        Me.colTipoCambio.FieldName = "TipoCambio"
        Me.colTipoCambio.VisibleIndex = 38
        Me.colImporteDepositar.FieldName = "ImporteDepositar"
        Me.colImporteDepositar.VisibleIndex = 39
        Me.colImporte1.FieldName = "Importe1"
        Me.colImporte1.VisibleIndex = 40
        Me.colCuentaBancaria1.FieldName = "CuentaBancaria1"
        Me.colCuentaBancaria1.VisibleIndex = 41
        Me.colNumSuc1.FieldName = "NumSuc1"
        Me.colNumSuc1.VisibleIndex = 43
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDRel, Me.colIDChequeCobro, Me.colIDChequeDep, Me.colTipoRelacion, Me.colImporteDepositado, Me.colFecha3, Me.GridColumn3, Me.GridColumn4, Me.colNombreSucursal})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.colIDRel.FieldName = "IDRel"
        Me.colIDRel.VisibleIndex = 0
        Me.colIDChequeCobro.FieldName = "IDChequeCobro"
        Me.colIDChequeCobro.VisibleIndex = 1
        Me.colIDChequeDep.FieldName = "IDChequeDep"
        Me.colIDChequeDep.VisibleIndex = 2
        Me.colTipoRelacion.FieldName = "TipoRelacion"
        Me.colTipoRelacion.VisibleIndex = 3
        Me.colImporteDepositado.FieldName = "ImporteDepositado"
        Me.colImporteDepositado.VisibleIndex = 4
        Me.colFecha3.FieldName = "Fecha3"
        Me.colFecha3.VisibleIndex = 5
        Me.colNombreSucursal.FieldName = "NombreSucursal"
        Me.colNombreSucursal.VisibleIndex = 8
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.LookUpEdit1)
        Me.LayoutControl1.Controls.Add(Me.TextEdit1)
        Me.LayoutControl1.Controls.Add(Me.LookUpEdit2)
        Me.LayoutControl1.Controls.Add(Me.DateEdit1)
        Me.LayoutControl1.Controls.Add(Me.MemoEdit1)
        Me.LayoutControl1.Controls.Add(Me.SplitContainerControl3)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5})
        Me.LayoutControlItem1.Control = Me.LookUpEdit1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Text = "LookUpEdit1"
        Me.LayoutControlItem2.Control = Me.TextEdit1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Text = "TextEdit1"
        Me.LayoutControlItem3.Control = Me.LookUpEdit2
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Text = "LookUpEdit2"
        Me.LayoutControlItem4.Control = Me.DateEdit1
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Text = "DateEdit1"
        Me.LayoutControlItem5.Control = Me.MemoEdit1
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Text = "MemoEdit1"
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Name = "LayoutControl1"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl2)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.SplitContainerControl2)
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.GroupControl1)
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LayoutControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Text = "GroupControl1"
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.TextEdit1.Name = "TextEdit1"
        Me.LookUpEdit2.Name = "LookUpEdit2"
        Me.DateEdit1.Name = "DateEdit1"
        Me.MemoEdit1.Name = "MemoEdit1"
        '
        'SplitContainerControl3
        '
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.GridControl3)
        Me.SplitContainerControl3.Name = "SplitContainerControl3"
        '
        'ChequeForm6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "ChequeForm6"
        Me.Text = "ChequeForm6"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DesdeEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents HastaEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SYSAVIA_CONTABILIDAD As ElraDor.SYSAVIA_CONTABILIDAD
    Friend WithEvents CHEQUESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDCheque As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumSuc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCuentaBancaria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumeroCheque As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaCobrado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNoContabilizado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colU_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumeroChequeInt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMetodoPago As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParcialidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTemp_IDDocs As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAutorizadoPor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFirmadoPor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrint As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSeleccionadoX As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBancoDestino As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCuentaBancariaDestino As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDChequeConcentradora As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDDocumentoBach As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBeneficiario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCategoria1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCategoria2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colConcepto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaAutorizado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaFirmado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMoneda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPolNum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoCambio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LookUpEdit2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colImporteDepositar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CobrosADepositarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colImporte1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCuentaBancaria1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumSuc1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents SucursalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BancosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SplitContainerControl3 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CHEQUESRelacionadosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDRel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDChequeCobro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDChequeDep As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoRelacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporteDepositado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SucursalEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colNombreSucursal As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
