Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChequePaymentForm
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
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DocumentosAdeudadosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Reportes = New ElraDor.Reportes()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDDocumento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAdeudado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPagado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAdeudosRelacionados = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoMovimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumSuc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreSucursal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDEmpresa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFacturas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreMovimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.colConcepto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidadPago = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.TELLAZA = New ElraDor.TELLAZA()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.CHEQUESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.ItemForIDDocumento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCategoria1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFecha1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFecha2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNValor1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNValor2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEstado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCategoria2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFecha = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForImporte = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNumeroCheque = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaFirmado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNumSuc = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForBeneficiario = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCuentaBancaria = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTipoMovimiento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaCobrado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForMetodoPago = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaAutorizado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForConcepto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTipoCambio = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForMoneda = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPolNum = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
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
        Me.BancoDestinoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CuentaBancariaDestinoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Categoria1ComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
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
        Me.ItemForBancoDestino = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCuentaBancariaDestino = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDCheque = New DevExpress.XtraLayout.LayoutControlItem()
        Me.Desde = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.Hasta = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BuscarPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.SucursalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TiposMovimientoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BancosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Status = New DevExpress.XtraBars.BarStaticItem()
        Me.NotasCreditoAplicarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDDocumento1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCliente1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoMovimiento1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumSuc1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreMovimiento1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImporte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAplicado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreCliente1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreSucursal1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.Valor1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForValor1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.RepositoryItemButtonEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TC_NombreTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Valor2ComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForTC_Nombre = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForValor2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TC_BancoComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ItemForTC_Banco = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.colCreatedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SuspendLayout()
        '
        'Reportes
        '
        Me.Reportes.DataSetName = "Reportes"
        Me.Reportes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TELLAZA
        '
        Me.TELLAZA.DataSetName = "TELLAZA"
        Me.TELLAZA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DocumentosAdeudadosBindingSource
        '
        Me.DocumentosAdeudadosBindingSource.DataMember = "DocumentosAdeudados"
        Me.DocumentosAdeudadosBindingSource.DataSource = Me.Reportes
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
        'TiposMovimientoBindingSource
        '
        Me.TiposMovimientoBindingSource.DataMember = "TiposMovimiento"
        Me.TiposMovimientoBindingSource.DataSource = Me.TELLAZA
        '
        'BancosBindingSource
        '
        Me.BancosBindingSource.DataMember = "Bancos"
        Me.BancosBindingSource.DataSource = Me.TELLAZA
        '
        'NotasCreditoAplicarBindingSource
        '
        Me.NotasCreditoAplicarBindingSource.DataMember = "NotasCreditoAplicar"
        Me.NotasCreditoAplicarBindingSource.DataSource = Me.Reportes
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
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
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemButtonEdit1
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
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
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.Desde, Me.Hasta, Me.BarButtonItem2, Me.BarEditItem1, Me.BarButtonItem3, Me.Status, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEdit1, Me.RepositoryItemDateEdit2, Me.RepositoryItemButtonEdit1, Me.RepositoryItemButtonEdit2})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.BuscarPageGroup, Me.RibbonPageGroup3, Me.RibbonPageGroup4})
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
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.Desde, Me.Hasta, Me.BarButtonItem2})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'BuscarPageGroup
        '
        Me.BuscarPageGroup.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarEditItem1, Me.BarButtonItem3, Me.Status, Me.BarButtonItem4})
        Me.BuscarPageGroup.Name = "BuscarPageGroup"
        Me.BuscarPageGroup.Text = "BuscarPageGroup"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem5, Me.BarButtonItem6})
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13})
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.AddRange(New System.Windows.Forms.Control() {Me.barDockControlTop, Me.barDockControlBottom, Me.barDockControlLeft, Me.barDockControlRight})
        Me.BarManager1.Form = Me
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Manager = Me.BarManager1
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.DocumentosAdeudadosBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.NotasCreditoAplicarBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl2.Name = "GridControl2"
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.CHEQUESBindingSource
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        Me.GridControl3.Name = "GridControl3"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFecha, Me.colNombreCliente, Me.colIDDocumento, Me.colSaldo, Me.colAdeudado, Me.colPagado, Me.colAdeudosRelacionados, Me.colTipoMovimiento, Me.colNumSuc, Me.colIDCliente, Me.colNombreSucursal, Me.colIDEmpresa, Me.colFacturas, Me.colNombreMovimiento, Me.colConcepto, Me.colCantidadPago})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.VisibleIndex = 0
        Me.colNombreCliente.FieldName = "NombreCliente"
        Me.colNombreCliente.VisibleIndex = 1
        Me.colIDDocumento.FieldName = "IDDocumento"
        Me.colIDDocumento.VisibleIndex = 2
        Me.colSaldo.FieldName = "Saldo"
        Me.colSaldo.VisibleIndex = 3
        Me.colAdeudado.FieldName = "Adeudado"
        Me.colAdeudado.VisibleIndex = 4
        Me.colPagado.FieldName = "Pagado"
        Me.colPagado.VisibleIndex = 5
        Me.colAdeudosRelacionados.FieldName = "AdeudosRelacionados"
        Me.colAdeudosRelacionados.VisibleIndex = 6
        Me.colTipoMovimiento.FieldName = "TipoMovimiento"
        Me.colTipoMovimiento.VisibleIndex = 7
        Me.colNumSuc.FieldName = "NumSuc"
        Me.colNumSuc.VisibleIndex = 8
        Me.colIDCliente.FieldName = "IDCliente"
        Me.colIDCliente.VisibleIndex = 9
        Me.colNombreSucursal.FieldName = "NombreSucursal"
        Me.colNombreSucursal.VisibleIndex = 10
        Me.colIDEmpresa.FieldName = "IDEmpresa"
        Me.colIDEmpresa.VisibleIndex = 11
        Me.colFacturas.FieldName = "Facturas"
        Me.colFacturas.VisibleIndex = 12
        Me.colNombreMovimiento.FieldName = "NombreMovimiento"
        Me.colNombreMovimiento.VisibleIndex = 13
        Me.colConcepto.FieldName = "Concepto"
        Me.colConcepto.VisibleIndex = 14
        Me.colCantidadPago.FieldName = "CantidadPago"
        Me.colCantidadPago.VisibleIndex = 15
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDDocumento1, Me.colIDCliente1, Me.colTipoMovimiento1, Me.colFecha1, Me.colNumSuc1, Me.colNombreMovimiento1, Me.colImporte, Me.colAplicado, Me.colNombreCliente1, Me.colNombreSucursal1, Me.colSaldo1, Me.GridColumn1, Me.GridColumn2})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.colIDDocumento1.FieldName = "IDDocumento1"
        Me.colIDDocumento1.VisibleIndex = 0
        Me.colIDCliente1.FieldName = "IDCliente1"
        Me.colIDCliente1.VisibleIndex = 1
        Me.colTipoMovimiento1.FieldName = "TipoMovimiento1"
        Me.colTipoMovimiento1.VisibleIndex = 2
        Me.colFecha1.FieldName = "Fecha1"
        Me.colFecha1.VisibleIndex = 3
        Me.colNumSuc1.FieldName = "NumSuc1"
        Me.colNumSuc1.VisibleIndex = 4
        Me.colNombreMovimiento1.FieldName = "NombreMovimiento1"
        Me.colNombreMovimiento1.VisibleIndex = 5
        Me.colImporte.FieldName = "Importe"
        Me.colImporte.VisibleIndex = 6
        Me.colAplicado.FieldName = "Aplicado"
        Me.colAplicado.VisibleIndex = 7
        Me.colNombreCliente1.FieldName = "NombreCliente1"
        Me.colNombreCliente1.VisibleIndex = 8
        Me.colNombreSucursal1.FieldName = "NombreSucursal1"
        Me.colNombreSucursal1.VisibleIndex = 9
        Me.colSaldo1.FieldName = "Saldo1"
        Me.colSaldo1.VisibleIndex = 10
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.colCreatedBy})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.VisibleIndex = 14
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
        Me.DataLayoutControl1.Controls.Add(Me.SplitContainerControl1)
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
        Me.DataLayoutControl1.Controls.Add(Me.BancoDestinoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CuentaBancariaDestinoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Categoria1ComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Valor1TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TC_NombreTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Valor2ComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TC_BancoComboBoxEdit)
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForFecha, Me.ItemForNumSuc, Me.ItemForImporte, Me.ItemForBeneficiario, Me.ItemForCuentaBancaria, Me.ItemForTipoMovimiento, Me.ItemForNumeroCheque, Me.ItemForIDDocumento, Me.ItemForFechaAutorizado, Me.ItemForFechaFirmado, Me.ItemForCategoria2, Me.ItemForFecha1, Me.ItemForFecha2, Me.ItemForNValor1, Me.ItemForNValor2, Me.ItemForConcepto, Me.ItemForEstado, Me.ItemForTipoCambio, Me.ItemForMoneda, Me.ItemForPolNum, Me.ItemForFechaCobrado, Me.ItemForMetodoPago, Me.ItemForIDCheque, Me.ItemForNoContabilizado, Me.ItemForU_ID, Me.ItemForNumeroChequeInt, Me.ItemForParcialidad, Me.ItemForCreatedBy, Me.ItemForCreatedTime, Me.ItemForTemp_IDDocs, Me.ItemForAutorizadoPor, Me.ItemForFirmadoPor, Me.ItemForPrint, Me.ItemForSeleccionadoX, Me.ItemForBancoDestino, Me.ItemForCuentaBancariaDestino, Me.ItemForCategoria1, Me.ItemForValor1, Me.ItemForTC_Nombre, Me.ItemForValor2, Me.ItemForTC_Banco})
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
        Me.ItemForBancoDestino.Control = Me.BancoDestinoTextEdit
        Me.ItemForBancoDestino.Location = New System.Drawing.Point(0, 816)
        Me.ItemForBancoDestino.Name = "ItemForBancoDestino"
        Me.ItemForBancoDestino.Text = "BancoDestino"
        Me.ItemForCuentaBancariaDestino.Control = Me.CuentaBancariaDestinoTextEdit
        Me.ItemForCuentaBancariaDestino.Location = New System.Drawing.Point(0, 840)
        Me.ItemForCuentaBancariaDestino.Name = "ItemForCuentaBancariaDestino"
        Me.ItemForCuentaBancariaDestino.Text = "CuentaBancariaDestino"
        Me.ItemForCategoria1.Control = Me.Categoria1ComboBoxEdit
        Me.ItemForCategoria1.Location = New System.Drawing.Point(0, 864)
        Me.ItemForCategoria1.Name = "ItemForCategoria1"
        Me.ItemForCategoria1.Text = "Categoria1"
        Me.ItemForValor1.Control = Me.Valor1TextEdit
        Me.ItemForValor1.Location = New System.Drawing.Point(0, 888)
        Me.ItemForValor1.Name = "ItemForValor1"
        Me.ItemForValor1.Text = "Valor1"
        Me.ItemForTC_Nombre.Control = Me.TC_NombreTextEdit
        Me.ItemForTC_Nombre.Location = New System.Drawing.Point(0, 912)
        Me.ItemForTC_Nombre.Name = "ItemForTC_Nombre"
        Me.ItemForTC_Nombre.Text = "TC_Nombre"
        Me.ItemForValor2.Control = Me.Valor2ComboBoxEdit
        Me.ItemForValor2.Location = New System.Drawing.Point(0, 936)
        Me.ItemForValor2.Name = "ItemForValor2"
        Me.ItemForValor2.Text = "Valor2"
        Me.ItemForTC_Banco.Control = Me.TC_BancoComboBoxEdit
        Me.ItemForTC_Banco.Location = New System.Drawing.Point(0, 960)
        Me.ItemForTC_Banco.Name = "ItemForTC_Banco"
        Me.ItemForTC_Banco.Text = "TC_Banco"
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        Me.TipoCambioSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosAdeudadosBindingSource, "TipoCambio", True))
        Me.MetodoPagoComboBoxEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DocumentosAdeudadosBindingSource, "MetodoPago", True))
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.DataLayoutControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Height = 200
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Text = "GroupControl1"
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
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.SplitContainerControl2)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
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
        Me.BancoDestinoTextEdit.Name = "BancoDestinoTextEdit"
        Me.CuentaBancariaDestinoTextEdit.Name = "CuentaBancariaDestinoTextEdit"
        Me.Categoria1ComboBoxEdit.Name = "Categoria1ComboBoxEdit"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.GridControl2)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.XtraTabControl1)
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage1)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage2)
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Name = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Text = "XtraTabPage1"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridControl3)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Text = "XtraTabPage2"
        Me.Valor1TextEdit.Name = "Valor1TextEdit"
        Me.TC_NombreTextEdit.Name = "TC_NombreTextEdit"
        Me.Valor2ComboBoxEdit.Name = "Valor2ComboBoxEdit"
        Me.TC_BancoComboBoxEdit.Name = "TC_BancoComboBoxEdit"
        '
        'ChequePaymentForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "ChequePaymentForm"
        Me.Text = "ChequePaymentForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DocumentosAdeudadosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Reportes As ElraDor.Reportes
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAdeudado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPagado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAdeudosRelacionados As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumSuc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreSucursal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDEmpresa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFacturas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colConcepto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidadPago As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents TELLAZA As ElraDor.TELLAZA
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents CHEQUESBindingSource As System.Windows.Forms.BindingSource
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
    Friend WithEvents ItemForIDDocumento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCategoria1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFecha1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFecha2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEstado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCategoria2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFecha As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForImporte As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNumeroCheque As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaFirmado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNumSuc As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBeneficiario As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCuentaBancaria As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTipoMovimiento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaCobrado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForMetodoPago As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaAutorizado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForConcepto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTipoCambio As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForMoneda As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPolNum As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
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
    Friend WithEvents BancoDestinoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CuentaBancariaDestinoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Categoria1ComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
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
    Friend WithEvents ItemForBancoDestino As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCuentaBancariaDestino As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDCheque As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Desde As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents Hasta As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BuscarPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents SucursalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TiposMovimientoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BancosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents NotasCreditoAplicarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDDocumento1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCliente1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoMovimiento1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumSuc1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreMovimiento1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAplicado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreCliente1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreSucursal1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Valor1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForValor1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents RepositoryItemButtonEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TC_NombreTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Valor2ComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForTC_Nombre As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForValor2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TC_BancoComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ItemForTC_Banco As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
