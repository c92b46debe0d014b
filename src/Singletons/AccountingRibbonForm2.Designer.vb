Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AccountingRibbonForm2
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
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
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DesdeEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.HastaEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.FondoEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TELLAZA = New ElraDor.TELLAZA()
        Me.CHEQUESBindingSource = New BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colIDCheque = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumSuc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colConcepto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBeneficiario = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporte = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCuentaBancaria = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoMovimiento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumeroCheque = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDDocumento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaFirmado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCategoria1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCategoria2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoCambio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMoneda = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPolNum = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaCobrado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNoContabilizado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colU_ID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumeroChequeInt = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMetodoPago = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colParcialidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCreatedTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTemp_IDDocs = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFirmadoPor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrint = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSeleccionadoX = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBancoDestino = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCuentaBancariaDestino = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDChequeConcentradora = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDDocumentoBach = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteDepositar = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTC_Nombre = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTC_Banco = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTC_Numero = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTC_CCV = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTC_PlazoMSI = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTC_Telefono = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTC_IdentificacionCli = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPesosRecibidos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colUSDRecibidos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCADRecibidos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEURORecibidos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.SaldoInicialCol = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.CargoCol = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.AbonoCol = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.SaldoFinalCol = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaAutorizado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAutorizadoPor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.StandaloneBarDockControl3 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BancosBindingSource = New BindingSource(Me.components)
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.SubtotalEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.PartidaEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.ProductoEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ActivoFijoEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.ObraEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TotalEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.IVAEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.StandaloneBarDockControl4 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.Bar4 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.SYSAVIA1 = New ElraDor.MbDataSet()
        Me.CantidadEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DescuentoEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.ObservacionesEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ProductosBindingSource = New BindingSource(Me.components)
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.DetalleComprasBindingSource = New BindingSource(Me.components)
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreTipoProd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImporteCostoTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TasaIVAEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DocumentosBindingSource = New BindingSource(Me.components)
        Me.DocumentosTableAdapter = New TiposMovimientoTableAdapter()
        Me.colIDDocumento1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaVencimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PrecioEdit = New DevExpress.XtraEditors.CalcEdit()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.Status = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.colDescuentoAplicado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCreatedBy1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colConcepto1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.colPorComprobar = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValidado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colReintegrado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.SuspendLayout()
        '
        'TELLAZA
        '
        Me.TELLAZA.DataSetName = "TELLAZA"
        Me.TELLAZA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SYSAVIA1
        '
        Me.SYSAVIA1.DataSetName = "MbDataSet"
        Me.SYSAVIA1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'ProductosBindingSource
        '
        Me.ProductosBindingSource.DataMember = "Productos"
        Me.ProductosBindingSource.DataSource = Me.SYSAVIA1
        '
        'DetalleComprasBindingSource
        '
        Me.DetalleComprasBindingSource.DataMember = "DetalleCompras"
        Me.DetalleComprasBindingSource.DataSource = Me.SYSAVIA1
        '
        'DocumentosBindingSource
        '
        Me.DocumentosBindingSource.DataMember = "Documentos"
        Me.DocumentosBindingSource.DataSource = Me.SYSAVIA1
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
        'FondoEdit
        '
        Me.FondoEdit.Caption = "FondoEdit"
        Me.FondoEdit.Edit = Me.RepositoryItemLookUpEdit1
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
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        '
        'Status
        '
        Me.Status.Caption = "Status"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "BarButtonItem11"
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
        'BarButtonItem19
        '
        Me.BarButtonItem19.Caption = "BarButtonItem19"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.DesdeEdit, Me.HastaEdit, Me.FondoEdit, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem5, Me.BarButtonItem7, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem8, Me.BarButtonItem4, Me.BarButtonItem6, Me.BarButtonItem12, Me.BarButtonItem13, Me.Status, Me.BarButtonItem11, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEdit1, Me.RepositoryItemDateEdit2, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemButtonEdit1})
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
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup5})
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
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.DesdeEdit, Me.HastaEdit, Me.FondoEdit, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem8})
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19})
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar3, Me.Bar4})
        Me.BarManager1.DockControls.AddRange(New System.Windows.Forms.Control() {Me.barDockControlTop, Me.barDockControlBottom, Me.barDockControlLeft, Me.barDockControlRight, Me.StandaloneBarDockControl1, Me.StandaloneBarDockControl3, Me.StandaloneBarDockControl4})
        Me.BarManager1.Form = Me
        '
        'Bar1
        '
        Me.Bar1.BarName = "Bar1"
        Me.Bar1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem5, Me.BarButtonItem7, Me.BarButtonItem9, Me.BarButtonItem10})
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar1.Text = "Bar1"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Bar3"
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar3.StandaloneBarDockControl = Me.StandaloneBarDockControl3
        Me.Bar3.Text = "Bar3"
        '
        'Bar4
        '
        Me.Bar4.BarName = "Bar4"
        Me.Bar4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem4, Me.BarButtonItem6, Me.BarButtonItem12, Me.BarButtonItem13, Me.Status, Me.BarButtonItem11, Me.BarButtonItem14})
        Me.Bar4.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar4.StandaloneBarDockControl = Me.StandaloneBarDockControl4
        Me.Bar4.Text = "Bar4"
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.StandaloneBarDockControl3.Manager = Me.BarManager1
        Me.StandaloneBarDockControl4.Manager = Me.BarManager1
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.CHEQUESBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.BancosBindingSource
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        Me.GridControl3.Name = "GridControl3"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.ProductosBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GridControl2.Height = 200
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl2.Name = "GridControl2"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colIDCheque, Me.colFecha, Me.colNumSuc, Me.colConcepto, Me.colBeneficiario, Me.colImporte, Me.colCuentaBancaria, Me.colTipoMovimiento, Me.colNumeroCheque, Me.colIDDocumento, Me.colFechaFirmado, Me.colCategoria1, Me.colCategoria2, Me.colFecha1, Me.colFecha2, Me.colNValor1, Me.colNValor2, Me.colEstado, Me.colTipoCambio, Me.colMoneda, Me.colPolNum, Me.colFechaCobrado, Me.colNoContabilizado, Me.colU_ID, Me.colNumeroChequeInt, Me.colMetodoPago, Me.colParcialidad, Me.colCreatedBy, Me.colCreatedTime, Me.colTemp_IDDocs, Me.colFirmadoPor, Me.colPrint, Me.colSeleccionadoX, Me.colBancoDestino, Me.colCuentaBancariaDestino, Me.colIDChequeConcentradora, Me.colIDDocumentoBach, Me.colImporteDepositar, Me.colTC_Nombre, Me.colTC_Banco, Me.colTC_Numero, Me.colTC_CCV, Me.colTC_PlazoMSI, Me.colTC_Telefono, Me.colTC_IdentificacionCli, Me.colValor1, Me.colValor2, Me.colValor3, Me.colValor4, Me.colValor5, Me.colValor6, Me.colNValor3, Me.colNValor4, Me.colNValor5, Me.colBValor1, Me.colBValor2, Me.colBValor3, Me.colPesosRecibidos, Me.colUSDRecibidos, Me.colCADRecibidos, Me.colEURORecibidos, Me.SaldoInicialCol, Me.CargoCol, Me.AbonoCol, Me.SaldoFinalCol, Me.colFechaAutorizado, Me.colAutorizadoPor})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colIDCheque.FieldName = "IDCheque"
        Me.colIDCheque.VisibleIndex = 0
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.VisibleIndex = 1
        Me.colNumSuc.FieldName = "NumSuc"
        Me.colNumSuc.VisibleIndex = 2
        Me.colConcepto.FieldName = "Concepto"
        Me.colConcepto.VisibleIndex = 3
        Me.colBeneficiario.FieldName = "Beneficiario"
        Me.colBeneficiario.VisibleIndex = 4
        Me.colImporte.FieldName = "Importe"
        Me.colImporte.VisibleIndex = 5
        Me.colCuentaBancaria.FieldName = "CuentaBancaria"
        Me.colCuentaBancaria.VisibleIndex = 6
        Me.colTipoMovimiento.FieldName = "TipoMovimiento"
        Me.colTipoMovimiento.VisibleIndex = 7
        Me.colNumeroCheque.FieldName = "NumeroCheque"
        Me.colNumeroCheque.VisibleIndex = 8
        Me.colIDDocumento.FieldName = "IDDocumento"
        Me.colIDDocumento.VisibleIndex = 9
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
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.VisibleIndex = 17
        Me.colTipoCambio.FieldName = "TipoCambio"
        Me.colTipoCambio.VisibleIndex = 18
        Me.colMoneda.FieldName = "Moneda"
        Me.colMoneda.VisibleIndex = 19
        Me.colPolNum.FieldName = "PolNum"
        Me.colPolNum.VisibleIndex = 20
        Me.colFechaCobrado.FieldName = "FechaCobrado"
        Me.colFechaCobrado.VisibleIndex = 21
        Me.colNoContabilizado.FieldName = "NoContabilizado"
        Me.colNoContabilizado.VisibleIndex = 22
        Me.colU_ID.FieldName = "U_ID"
        Me.colU_ID.VisibleIndex = 23
        Me.colNumeroChequeInt.FieldName = "NumeroChequeInt"
        Me.colNumeroChequeInt.VisibleIndex = 24
        Me.colMetodoPago.FieldName = "MetodoPago"
        Me.colMetodoPago.VisibleIndex = 25
        Me.colParcialidad.FieldName = "Parcialidad"
        Me.colParcialidad.VisibleIndex = 26
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.VisibleIndex = 27
        Me.colCreatedTime.FieldName = "CreatedTime"
        Me.colCreatedTime.VisibleIndex = 28
        Me.colTemp_IDDocs.FieldName = "Temp_IDDocs"
        Me.colTemp_IDDocs.VisibleIndex = 29
        Me.colFirmadoPor.FieldName = "FirmadoPor"
        Me.colFirmadoPor.VisibleIndex = 30
        Me.colPrint.FieldName = "Print"
        Me.colPrint.VisibleIndex = 31
        Me.colSeleccionadoX.FieldName = "SeleccionadoX"
        Me.colSeleccionadoX.VisibleIndex = 32
        Me.colBancoDestino.FieldName = "BancoDestino"
        Me.colBancoDestino.VisibleIndex = 33
        Me.colCuentaBancariaDestino.FieldName = "CuentaBancariaDestino"
        Me.colCuentaBancariaDestino.VisibleIndex = 34
        Me.colIDChequeConcentradora.FieldName = "IDChequeConcentradora"
        Me.colIDChequeConcentradora.VisibleIndex = 35
        Me.colIDDocumentoBach.FieldName = "IDDocumentoBach"
        Me.colIDDocumentoBach.VisibleIndex = 36
        Me.colImporteDepositar.FieldName = "ImporteDepositar"
        Me.colImporteDepositar.VisibleIndex = 37
        Me.colTC_Nombre.FieldName = "TC_Nombre"
        Me.colTC_Nombre.VisibleIndex = 38
        Me.colTC_Banco.FieldName = "TC_Banco"
        Me.colTC_Banco.VisibleIndex = 39
        Me.colTC_Numero.FieldName = "TC_Numero"
        Me.colTC_Numero.VisibleIndex = 40
        Me.colTC_CCV.FieldName = "TC_CCV"
        Me.colTC_CCV.VisibleIndex = 41
        Me.colTC_PlazoMSI.FieldName = "TC_PlazoMSI"
        Me.colTC_PlazoMSI.VisibleIndex = 42
        Me.colTC_Telefono.FieldName = "TC_Telefono"
        Me.colTC_Telefono.VisibleIndex = 43
        Me.colTC_IdentificacionCli.FieldName = "TC_IdentificacionCli"
        Me.colTC_IdentificacionCli.VisibleIndex = 44
        Me.colValor1.FieldName = "Valor1"
        Me.colValor1.VisibleIndex = 45
        Me.colValor2.FieldName = "Valor2"
        Me.colValor2.VisibleIndex = 46
        Me.colValor3.FieldName = "Valor3"
        Me.colValor3.VisibleIndex = 47
        Me.colValor4.FieldName = "Valor4"
        Me.colValor4.VisibleIndex = 48
        Me.colValor5.FieldName = "Valor5"
        Me.colValor5.VisibleIndex = 49
        Me.colValor6.FieldName = "Valor6"
        Me.colValor6.VisibleIndex = 50
        Me.colNValor3.FieldName = "NValor3"
        Me.colNValor3.VisibleIndex = 51
        Me.colNValor4.FieldName = "NValor4"
        Me.colNValor4.VisibleIndex = 52
        Me.colNValor5.FieldName = "NValor5"
        Me.colNValor5.VisibleIndex = 53
        Me.colBValor1.FieldName = "BValor1"
        Me.colBValor1.VisibleIndex = 54
        Me.colBValor2.FieldName = "BValor2"
        Me.colBValor2.VisibleIndex = 55
        Me.colBValor3.FieldName = "BValor3"
        Me.colBValor3.VisibleIndex = 56
        Me.colPesosRecibidos.FieldName = "PesosRecibidos"
        Me.colPesosRecibidos.VisibleIndex = 57
        Me.colUSDRecibidos.FieldName = "USDRecibidos"
        Me.colUSDRecibidos.VisibleIndex = 58
        Me.colCADRecibidos.FieldName = "CADRecibidos"
        Me.colCADRecibidos.VisibleIndex = 59
        Me.colEURORecibidos.FieldName = "EURORecibidos"
        Me.colEURORecibidos.VisibleIndex = 60
        Me.colFechaAutorizado.FieldName = "FechaAutorizado"
        Me.colFechaAutorizado.VisibleIndex = 65
        Me.colAutorizadoPor.FieldName = "AutorizadoPor"
        Me.colAutorizadoPor.VisibleIndex = 66
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.BandedGridColumn1, Me.colID, Me.colIDProducto, Me.colNombreTipoProd, Me.GridColumn1, Me.colImporteCostoTotal, Me.colIDDocumento1, Me.colFecha3, Me.colFechaVencimiento, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.colDescuentoAplicado, Me.colCreatedBy1, Me.colConcepto1, Me.colPorComprobar, Me.colValidado, Me.colReintegrado})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.colID.FieldName = "ID"
        Me.colID.VisibleIndex = 1
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.VisibleIndex = 2
        Me.colNombreTipoProd.FieldName = "NombreTipoProd"
        Me.colNombreTipoProd.VisibleIndex = 3
        Me.colImporteCostoTotal.FieldName = "ImporteCostoTotal"
        Me.colImporteCostoTotal.VisibleIndex = 5
        Me.colIDDocumento1.FieldName = "IDDocumento1"
        Me.colIDDocumento1.VisibleIndex = 6
        Me.colFecha3.FieldName = "Fecha3"
        Me.colFecha3.VisibleIndex = 7
        Me.colFechaVencimiento.FieldName = "FechaVencimiento"
        Me.colFechaVencimiento.VisibleIndex = 8
        Me.colDescuentoAplicado.FieldName = "DescuentoAplicado"
        Me.colDescuentoAplicado.VisibleIndex = 12
        Me.colCreatedBy1.FieldName = "CreatedBy1"
        Me.colCreatedBy1.VisibleIndex = 13
        Me.colConcepto1.FieldName = "Concepto1"
        Me.colConcepto1.VisibleIndex = 14
        Me.colPorComprobar.FieldName = "PorComprobar"
        Me.colPorComprobar.VisibleIndex = 15
        Me.colValidado.FieldName = "Validado"
        Me.colValidado.VisibleIndex = 16
        Me.colReintegrado.FieldName = "Reintegrado"
        Me.colReintegrado.VisibleIndex = 17
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.SubtotalEdit)
        Me.LayoutControl1.Controls.Add(Me.PartidaEdit)
        Me.LayoutControl1.Controls.Add(Me.ProductoEdit)
        Me.LayoutControl1.Controls.Add(Me.ActivoFijoEdit)
        Me.LayoutControl1.Controls.Add(Me.ObraEdit)
        Me.LayoutControl1.Controls.Add(Me.TotalEdit)
        Me.LayoutControl1.Controls.Add(Me.IVAEdit)
        Me.LayoutControl1.Controls.Add(Me.StandaloneBarDockControl4)
        Me.LayoutControl1.Controls.Add(Me.CantidadEdit)
        Me.LayoutControl1.Controls.Add(Me.DescuentoEdit)
        Me.LayoutControl1.Controls.Add(Me.ObservacionesEdit)
        Me.LayoutControl1.Controls.Add(Me.TasaIVAEdit)
        Me.LayoutControl1.Controls.Add(Me.PrecioEdit)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LayoutControlItem11, Me.LayoutControlItem12, Me.LayoutControlItem2, Me.LayoutControlItem13})
        Me.LayoutControlItem1.Control = Me.SubtotalEdit
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Text = "SubtotalEdit"
        Me.LayoutControlItem3.Control = Me.PartidaEdit
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Text = "PartidaEdit"
        Me.LayoutControlItem4.Control = Me.ProductoEdit
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Text = "ProductoEdit"
        Me.LayoutControlItem5.Control = Me.ActivoFijoEdit
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Text = "ActivoFijoEdit"
        Me.LayoutControlItem6.Control = Me.ObraEdit
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Text = "ObraEdit"
        Me.LayoutControlItem7.Control = Me.TotalEdit
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 120)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Text = "TotalEdit"
        Me.LayoutControlItem8.Control = Me.IVAEdit
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 144)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Text = "IVAEdit"
        Me.LayoutControlItem9.Control = Me.StandaloneBarDockControl4
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 168)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Text = "StandaloneBarDockControl4"
        Me.LayoutControlItem11.Control = Me.CantidadEdit
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 192)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Text = "CantidadEdit"
        Me.LayoutControlItem12.Control = Me.DescuentoEdit
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 216)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Text = "DescuentoEdit"
        Me.LayoutControlItem2.Control = Me.ObservacionesEdit
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 240)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Text = "ObservacionesEdit"
        Me.LayoutControlItem13.Control = Me.TasaIVAEdit
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 264)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Text = "TasaIVAEdit"
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Name = "LayoutControl1"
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
        Me.DockPanel1_Container.Controls.Add(Me.StandaloneBarDockControl1)
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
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
        Me.DockPanel2_Container.Controls.Add(Me.GridControl3)
        Me.DockPanel2_Container.Controls.Add(Me.GridControl2)
        Me.DockPanel2_Container.Controls.Add(Me.StandaloneBarDockControl3)
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.StandaloneBarDockControl3.Name = "StandaloneBarDockControl3"
        Me.StandaloneBarDockControl3.Dock = System.Windows.Forms.DockStyle.Top
        '
        'DockPanel3
        '
        Me.DockPanel3.Controls.Add(Me.DockPanel3_Container)
        Me.DockPanel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel3.Width = 300
        Me.DockPanel3.Name = "DockPanel3"
        Me.DockPanel3.Text = "DockPanel3"
        '
        'DockPanel3_Container
        '
        Me.DockPanel3_Container.Controls.Add(Me.LayoutControl1)
        Me.DockPanel3_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel3_Container.Name = "DockPanel3_Container"
        Me.SubtotalEdit.Name = "SubtotalEdit"
        Me.PartidaEdit.Name = "PartidaEdit"
        Me.ProductoEdit.Name = "ProductoEdit"
        Me.ActivoFijoEdit.Name = "ActivoFijoEdit"
        Me.ObraEdit.Name = "ObraEdit"
        Me.TotalEdit.Name = "TotalEdit"
        Me.IVAEdit.Name = "IVAEdit"
        Me.StandaloneBarDockControl4.Name = "StandaloneBarDockControl4"
        Me.CantidadEdit.Name = "CantidadEdit"
        Me.DescuentoEdit.Name = "DescuentoEdit"
        Me.ObservacionesEdit.Name = "ObservacionesEdit"
        Me.TasaIVAEdit.Name = "TasaIVAEdit"
        '
        'panelContainer1
        '
        Me.panelContainer1.Dock = System.Windows.Forms.DockStyle.Right
        Me.panelContainer1.Width = 300
        Me.panelContainer1.Name = "panelContainer1"
        Me.panelContainer1.Text = "panelContainer1"
        Me.PrecioEdit.Name = "PrecioEdit"
        '
        'AccountingRibbonForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.DockPanel3)
        Me.Controls.Add(Me.panelContainer1)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "AccountingRibbonForm2"
        Me.Text = "AccountingRibbonForm2"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DesdeEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents HastaEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents FondoEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TELLAZA As ElraDor.TELLAZA
    Friend WithEvents CHEQUESBindingSource As BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colIDCheque As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumSuc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colConcepto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBeneficiario As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporte As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaBancaria As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoMovimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumeroCheque As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaFirmado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCategoria1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCategoria2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoCambio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMoneda As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPolNum As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaCobrado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNoContabilizado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colU_ID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumeroChequeInt As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMetodoPago As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colParcialidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreatedTime As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTemp_IDDocs As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFirmadoPor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrint As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSeleccionadoX As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBancoDestino As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaBancariaDestino As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDChequeConcentradora As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDDocumentoBach As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteDepositar As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTC_Nombre As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTC_Banco As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTC_Numero As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTC_CCV As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTC_PlazoMSI As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTC_Telefono As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTC_IdentificacionCli As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPesosRecibidos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colUSDRecibidos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCADRecibidos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEURORecibidos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents SaldoInicialCol As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents CargoCol As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents AbonoCol As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents SaldoFinalCol As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaAutorizado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAutorizadoPor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents StandaloneBarDockControl3 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BancosBindingSource As BindingSource
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents SubtotalEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents PartidaEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ProductoEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ActivoFijoEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ObraEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TotalEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents IVAEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents StandaloneBarDockControl4 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar4 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SYSAVIA1 As ElraDor.MbDataSet
    Friend WithEvents CantidadEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DescuentoEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ObservacionesEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ProductosBindingSource As BindingSource
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DetalleComprasBindingSource As BindingSource
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProducto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreTipoProd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporteCostoTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TasaIVAEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DocumentosBindingSource As BindingSource
    Friend WithEvents DocumentosTableAdapter As TiposMovimientoTableAdapter
    Friend WithEvents colIDDocumento1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaVencimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PrecioEdit As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colDescuentoAplicado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreatedBy1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colConcepto1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colPorComprobar As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValidado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colReintegrado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
End Class
End Namespace
