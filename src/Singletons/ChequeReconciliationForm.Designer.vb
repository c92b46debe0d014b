Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ChequeReconciliationForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
        Me.Desde = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.Hasta = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.ViewCHEQUES = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ViewMovBancos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.ViewConciliados = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.TELLAZA = New ElraDor.TELLAZA()
        Me.CHEQUESBindingSource = New Windows.Forms.BindingSource(Me.components)
        Me.colIDCheque = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumSuc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImporte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBeneficiario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCuentaBancaria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoMovimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumeroCheque = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDDocumento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaAutorizado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaFirmado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoria1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoria2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colConcepto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoCambio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMoneda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPolNum = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.colImporteDepositar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTC_Nombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTC_Banco = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTC_Numero = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTC_CCV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTC_PlazoMSI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTC_Telefono = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTC_IdentificacionCli = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBValor2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBValor3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CHEQUESConciliacionBindingSource = New Windows.Forms.BindingSource(Me.components)
        Me.colReferenciaBanco = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCargo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAbono = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCuentaBancaria1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComentario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CHEQUESConciliadosBindingSource = New Windows.Forms.BindingSource(Me.components)
        Me.colIDConciliacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCheque1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReferenciaBanco1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem3 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BancosBindingSource = New Windows.Forms.BindingSource(Me.components)
        Me.colSaldoFinal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldoInicial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.Desde2 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.Hasta2 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.Status = New DevExpress.XtraBars.BarStaticItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.colClasificacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colNombreMovimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreSucursal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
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
        'BancosBindingSource
        '
        Me.BancosBindingSource.DataMember = "Bancos"
        Me.BancosBindingSource.DataSource = Me.TELLAZA
        '
        'Desde
        '
        Me.Desde.Caption = "Desde"
        Me.Desde.Edit = Me.RepositoryItemDateEdit1
        '
        'Hasta
        '
        Me.Hasta.Caption = "Hasta"
        Me.Hasta.Edit = Me.RepositoryItemDateEdit2
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        '
        'BarEditItem3
        '
        Me.BarEditItem3.Caption = "BarEditItem3"
        Me.BarEditItem3.Edit = Me.RepositoryItemLookUpEdit1
        '
        'Desde2
        '
        Me.Desde2.Caption = "Desde2"
        Me.Desde2.Edit = Me.RepositoryItemDateEdit3
        '
        'Hasta2
        '
        Me.Hasta2.Caption = "Hasta2"
        Me.Hasta2.Edit = Me.RepositoryItemDateEdit4
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        '
        'Status
        '
        Me.Status.Caption = "Status"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.Desde, Me.Hasta, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem4, Me.BarButtonItem3, Me.BarEditItem3, Me.Desde2, Me.Hasta2, Me.BarButtonItem5, Me.Status, Me.BarButtonItem6, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem7})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEdit1, Me.RepositoryItemDateEdit2, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemDateEdit3, Me.RepositoryItemDateEdit4, Me.RepositoryItemTextEdit1, Me.RepositoryItemComboBox1, Me.RepositoryItemCheckEdit1})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3})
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
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.Desde, Me.Hasta, Me.BarButtonItem1, Me.BarButtonItem2})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem4, Me.BarButtonItem3, Me.BarEditItem3})
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem7})
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar2})
        Me.BarManager1.DockControls.AddRange(New System.Windows.Forms.Control() {Me.barDockControlTop, Me.barDockControlBottom, Me.barDockControlLeft, Me.barDockControlRight, Me.StandaloneBarDockControl1, Me.StandaloneBarDockControl2})
        Me.BarManager1.Form = Me
        '
        'Bar1
        '
        Me.Bar1.BarName = "Bar1"
        Me.Bar1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.Desde2, Me.Hasta2, Me.BarButtonItem5, Me.Status, Me.BarButtonItem6})
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar1.Text = "Bar1"
        '
        'Bar2
        '
        Me.Bar2.BarName = "Bar2"
        Me.Bar2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem8, Me.BarButtonItem9})
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar2.StandaloneBarDockControl = Me.StandaloneBarDockControl2
        Me.Bar2.Text = "Bar2"
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.StandaloneBarDockControl2.Manager = Me.BarManager1
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.CHEQUESBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.ViewCHEQUES
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewCHEQUES})
        Me.GridControl2.Name = "GridControl2"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.BancosBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GridControl1.Height = 200
        Me.GridControl1.MainView = Me.ViewMovBancos
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewMovBancos})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridControl3
        '
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GridControl3.Height = 200
        Me.GridControl3.MainView = Me.ViewConciliados
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewConciliados})
        Me.GridControl3.Name = "GridControl3"
        '
        'ViewCHEQUES
        '
        Me.ViewCHEQUES.GridControl = Me.GridControl2
        Me.ViewCHEQUES.Name = "ViewCHEQUES"
        '
        'ViewMovBancos
        '
        Me.ViewMovBancos.GridControl = Me.GridControl1
        Me.ViewMovBancos.Name = "ViewMovBancos"
        '
        'ViewConciliados
        '
        Me.ViewConciliados.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDCheque, Me.colFecha, Me.colNumSuc, Me.colImporte, Me.colBeneficiario, Me.colCuentaBancaria, Me.colTipoMovimiento, Me.colNumeroCheque, Me.colIDDocumento, Me.colFechaAutorizado, Me.colFechaFirmado, Me.colCategoria1, Me.colCategoria2, Me.colFecha1, Me.colFecha2, Me.colNValor1, Me.colNValor2, Me.colConcepto, Me.colEstado, Me.colTipoCambio, Me.colMoneda, Me.colPolNum, Me.colFechaCobrado, Me.colNoContabilizado, Me.colU_ID, Me.colNumeroChequeInt, Me.colMetodoPago, Me.colParcialidad, Me.colCreatedBy, Me.colCreatedTime, Me.colTemp_IDDocs, Me.colAutorizadoPor, Me.colFirmadoPor, Me.colPrint, Me.colSeleccionadoX, Me.colBancoDestino, Me.colCuentaBancariaDestino, Me.colIDChequeConcentradora, Me.colIDDocumentoBach, Me.colImporteDepositar, Me.colTC_Nombre, Me.colTC_Banco, Me.colTC_Numero, Me.colTC_CCV, Me.colTC_PlazoMSI, Me.colTC_Telefono, Me.colTC_IdentificacionCli, Me.colValor1, Me.colValor2, Me.colValor3, Me.colValor4, Me.colValor5, Me.colValor6, Me.colNValor3, Me.colNValor4, Me.colNValor5, Me.colBValor1, Me.colBValor2, Me.colBValor3, Me.colReferenciaBanco, Me.colFecha3, Me.colCargo, Me.colAbono, Me.colCuentaBancaria1, Me.colComentario, Me.colIDConciliacion, Me.colIDCheque1, Me.colReferenciaBanco1, Me.colSaldoFinal, Me.colSaldoInicial, Me.GridColumn1, Me.GridColumn2, Me.colClasificacion, Me.colNombreMovimiento, Me.colNombreSucursal})
        Me.ViewConciliados.GridControl = Me.GridControl3
        Me.ViewConciliados.Name = "ViewConciliados"
        Me.colIDCheque.FieldName = "IDCheque"
        Me.colIDCheque.VisibleIndex = 0
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.VisibleIndex = 1
        Me.colNumSuc.FieldName = "NumSuc"
        Me.colNumSuc.VisibleIndex = 2
        Me.colImporte.FieldName = "Importe"
        Me.colImporte.VisibleIndex = 3
        Me.colBeneficiario.FieldName = "Beneficiario"
        Me.colBeneficiario.VisibleIndex = 4
        Me.colCuentaBancaria.FieldName = "CuentaBancaria"
        Me.colCuentaBancaria.VisibleIndex = 5
        Me.colTipoMovimiento.FieldName = "TipoMovimiento"
        Me.colTipoMovimiento.VisibleIndex = 6
        Me.colNumeroCheque.FieldName = "NumeroCheque"
        Me.colNumeroCheque.VisibleIndex = 7
        Me.colIDDocumento.FieldName = "IDDocumento"
        Me.colIDDocumento.VisibleIndex = 8
        Me.colFechaAutorizado.FieldName = "FechaAutorizado"
        Me.colFechaAutorizado.VisibleIndex = 9
        Me.colFechaFirmado.FieldName = "FechaFirmado"
        Me.colFechaFirmado.VisibleIndex = 10
        Me.colCategoria1.FieldName = "Categoria1"
        Me.colCategoria1.VisibleIndex = 11
        Me.colCategoria2.FieldName = "Categoria2"
        Me.colCategoria2.VisibleIndex = 12
        Me.colFecha1.FieldName = "Fecha1"
        Me.colFecha1.VisibleIndex = 13
        Me.colFecha2.FieldName = "Fecha2"
        Me.colFecha2.VisibleIndex = 14
        Me.colNValor1.FieldName = "NValor1"
        Me.colNValor1.VisibleIndex = 15
        Me.colNValor2.FieldName = "NValor2"
        Me.colNValor2.VisibleIndex = 16
        Me.colConcepto.FieldName = "Concepto"
        Me.colConcepto.VisibleIndex = 17
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.VisibleIndex = 18
        Me.colTipoCambio.FieldName = "TipoCambio"
        Me.colTipoCambio.VisibleIndex = 19
        Me.colMoneda.FieldName = "Moneda"
        Me.colMoneda.VisibleIndex = 20
        Me.colPolNum.FieldName = "PolNum"
        Me.colPolNum.VisibleIndex = 21
        Me.colFechaCobrado.FieldName = "FechaCobrado"
        Me.colFechaCobrado.VisibleIndex = 22
        Me.colNoContabilizado.FieldName = "NoContabilizado"
        Me.colNoContabilizado.VisibleIndex = 23
        Me.colU_ID.FieldName = "U_ID"
        Me.colU_ID.VisibleIndex = 24
        Me.colNumeroChequeInt.FieldName = "NumeroChequeInt"
        Me.colNumeroChequeInt.VisibleIndex = 25
        Me.colMetodoPago.FieldName = "MetodoPago"
        Me.colMetodoPago.VisibleIndex = 26
        Me.colParcialidad.FieldName = "Parcialidad"
        Me.colParcialidad.VisibleIndex = 27
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.VisibleIndex = 28
        Me.colCreatedTime.FieldName = "CreatedTime"
        Me.colCreatedTime.VisibleIndex = 29
        Me.colTemp_IDDocs.FieldName = "Temp_IDDocs"
        Me.colTemp_IDDocs.VisibleIndex = 30
        Me.colAutorizadoPor.FieldName = "AutorizadoPor"
        Me.colAutorizadoPor.VisibleIndex = 31
        Me.colFirmadoPor.FieldName = "FirmadoPor"
        Me.colFirmadoPor.VisibleIndex = 32
        Me.colPrint.FieldName = "Print"
        Me.colPrint.VisibleIndex = 33
        Me.colSeleccionadoX.FieldName = "SeleccionadoX"
        Me.colSeleccionadoX.VisibleIndex = 34
        Me.colBancoDestino.FieldName = "BancoDestino"
        Me.colBancoDestino.VisibleIndex = 35
        Me.colCuentaBancariaDestino.FieldName = "CuentaBancariaDestino"
        Me.colCuentaBancariaDestino.VisibleIndex = 36
        Me.colIDChequeConcentradora.FieldName = "IDChequeConcentradora"
        Me.colIDChequeConcentradora.VisibleIndex = 37
        Me.colIDDocumentoBach.FieldName = "IDDocumentoBach"
        Me.colIDDocumentoBach.VisibleIndex = 38
        Me.colImporteDepositar.FieldName = "ImporteDepositar"
        Me.colImporteDepositar.VisibleIndex = 39
        Me.colTC_Nombre.FieldName = "TC_Nombre"
        Me.colTC_Nombre.VisibleIndex = 40
        Me.colTC_Banco.FieldName = "TC_Banco"
        Me.colTC_Banco.VisibleIndex = 41
        Me.colTC_Numero.FieldName = "TC_Numero"
        Me.colTC_Numero.VisibleIndex = 42
        Me.colTC_CCV.FieldName = "TC_CCV"
        Me.colTC_CCV.VisibleIndex = 43
        Me.colTC_PlazoMSI.FieldName = "TC_PlazoMSI"
        Me.colTC_PlazoMSI.VisibleIndex = 44
        Me.colTC_Telefono.FieldName = "TC_Telefono"
        Me.colTC_Telefono.VisibleIndex = 45
        Me.colTC_IdentificacionCli.FieldName = "TC_IdentificacionCli"
        Me.colTC_IdentificacionCli.VisibleIndex = 46
        Me.colValor1.FieldName = "Valor1"
        Me.colValor1.VisibleIndex = 47
        Me.colValor2.FieldName = "Valor2"
        Me.colValor2.VisibleIndex = 48
        Me.colValor3.FieldName = "Valor3"
        Me.colValor3.VisibleIndex = 49
        Me.colValor4.FieldName = "Valor4"
        Me.colValor4.VisibleIndex = 50
        Me.colValor5.FieldName = "Valor5"
        Me.colValor5.VisibleIndex = 51
        Me.colValor6.FieldName = "Valor6"
        Me.colValor6.VisibleIndex = 52
        Me.colNValor3.FieldName = "NValor3"
        Me.colNValor3.VisibleIndex = 53
        Me.colNValor4.FieldName = "NValor4"
        Me.colNValor4.VisibleIndex = 54
        Me.colNValor5.FieldName = "NValor5"
        Me.colNValor5.VisibleIndex = 55
        Me.colBValor1.FieldName = "BValor1"
        Me.colBValor1.VisibleIndex = 56
        Me.colBValor2.FieldName = "BValor2"
        Me.colBValor2.VisibleIndex = 57
        Me.colBValor3.FieldName = "BValor3"
        Me.colBValor3.VisibleIndex = 58
        Me.colReferenciaBanco.FieldName = "ReferenciaBanco"
        Me.colReferenciaBanco.VisibleIndex = 59
        Me.colFecha3.FieldName = "Fecha3"
        Me.colFecha3.VisibleIndex = 60
        Me.colCargo.FieldName = "Cargo"
        Me.colCargo.VisibleIndex = 61
        Me.colAbono.FieldName = "Abono"
        Me.colAbono.VisibleIndex = 62
        Me.colCuentaBancaria1.FieldName = "CuentaBancaria1"
        Me.colCuentaBancaria1.VisibleIndex = 63
        Me.colComentario.FieldName = "Comentario"
        Me.colComentario.VisibleIndex = 64
        Me.colIDConciliacion.FieldName = "IDConciliacion"
        Me.colIDConciliacion.VisibleIndex = 65
        Me.colIDCheque1.FieldName = "IDCheque1"
        Me.colIDCheque1.VisibleIndex = 66
        Me.colReferenciaBanco1.FieldName = "ReferenciaBanco1"
        Me.colReferenciaBanco1.VisibleIndex = 67
        Me.colSaldoFinal.FieldName = "SaldoFinal"
        Me.colSaldoFinal.VisibleIndex = 68
        Me.colSaldoInicial.FieldName = "SaldoInicial"
        Me.colSaldoInicial.VisibleIndex = 69
        Me.colClasificacion.FieldName = "Clasificacion"
        Me.colClasificacion.VisibleIndex = 72
        Me.colNombreMovimiento.FieldName = "NombreMovimiento"
        Me.colNombreMovimiento.VisibleIndex = 73
        Me.colNombreSucursal.FieldName = "NombreSucursal"
        Me.colNombreSucursal.VisibleIndex = 74
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "LabelControl1"
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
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
        Me.DockPanel2_Container.Controls.Add(Me.StandaloneBarDockControl2)
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.StandaloneBarDockControl2.Name = "StandaloneBarDockControl2"
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
        '
        'ChequeReconciliationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GridControl3)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.StandaloneBarDockControl1)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "ChequeReconciliationForm"
        Me.Text = "ChequeReconciliationForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents Desde As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents Hasta As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewCHEQUES As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewMovBancos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewConciliados As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TELLAZA As ElraDor.TELLAZA
    Friend WithEvents CHEQUESBindingSource As Windows.Forms.BindingSource
    Friend WithEvents colIDCheque As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumSuc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBeneficiario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCuentaBancaria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumeroCheque As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaAutorizado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaFirmado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCategoria1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCategoria2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colConcepto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoCambio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMoneda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPolNum As DevExpress.XtraGrid.Columns.GridColumn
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
    Friend WithEvents colImporteDepositar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTC_Nombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTC_Banco As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTC_Numero As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTC_CCV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTC_PlazoMSI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTC_Telefono As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTC_IdentificacionCli As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CHEQUESConciliacionBindingSource As Windows.Forms.BindingSource
    Friend WithEvents colReferenciaBanco As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCargo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAbono As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCuentaBancaria1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComentario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CHEQUESConciliadosBindingSource As Windows.Forms.BindingSource
    Friend WithEvents colIDConciliacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCheque1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReferenciaBanco1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem3 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BancosBindingSource As Windows.Forms.BindingSource
    Friend WithEvents colSaldoFinal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldoInicial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents Desde2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents Hasta2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem

    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colClasificacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colNombreMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreSucursal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
