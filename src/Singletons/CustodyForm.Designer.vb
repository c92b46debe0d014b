Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustodyForm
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
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SYSAVIA = New MbDataSet()
        Me.ProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SYSAVIA_AF = New ElraDor.SYSAVIA_AF()
        Me.ResguardosControlBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDResguardoFolio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaResguardo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ResguardosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.RepositoryItemRadioGroup1 = New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.Timer1 = New Timer(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Status = New DevExpress.XtraBars.BarStaticItem()
        Me.colIDEmpleado1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDEmpleado21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDEmpleado31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDEmpleado41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombre11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombre21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombre31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombre41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.Desde = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.Hasta = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.ButtonEdit2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.RadioGroup2 = New DevExpress.XtraEditors.RadioGroup()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.Timer2 = New Timer(Me.components)
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIDProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPresentacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDTipoProd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreTipoProd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPPrecioCosto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDEmpresa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubcuenta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNParte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNSerie = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModelo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVersion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMarca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKU = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlacas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colECO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMotorSerie = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaCompra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAnaquel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAnaquel_Nivel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoria1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoria2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.ButtonEdit1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIDResguardo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProducto1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDEmpleado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaResguardo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaDevolucion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaDevolicionReal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUbicacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colConcepto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDResguardoFolio1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedBy1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedTime1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstado1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidadDevuelta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidadEntregada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.FResguardoTxt = New DevExpress.XtraEditors.DateEdit()
        Me.NResguardoTxt = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl3 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SplitContainerControl3 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.colIDProducto2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreProducto1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Bar4 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl4 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.ProductosDepreciacionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colAño = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProducto3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaAplicacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMontoOriginal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTasaDepreciacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMesesUso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImporteDepreciacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCheque = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colINPC1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colINPC2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImporteDepreciadoActualizado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAjusteDepreciacion1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colObservaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaInicial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaFinal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaINPC1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaINPC2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.colCondicionesDevolucion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem27 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.SeleccionadosLabel1 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem28 = New DevExpress.XtraBars.BarButtonItem()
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
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "BarStaticItem1"
        '
        'Status
        '
        Me.Status.Caption = "Status"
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
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "BarButtonItem7"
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
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = "BarButtonItem15"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "BarButtonItem6"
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
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = "BarButtonItem20"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "BarButtonItem14"
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Caption = "BarButtonItem21"
        '
        'BarButtonItem22
        '
        Me.BarButtonItem22.Caption = "BarButtonItem22"
        '
        'BarButtonItem23
        '
        Me.BarButtonItem23.Caption = "BarButtonItem23"
        '
        'BarButtonItem24
        '
        Me.BarButtonItem24.Caption = "BarButtonItem24"
        '
        'BarButtonItem25
        '
        Me.BarButtonItem25.Caption = "BarButtonItem25"
        '
        'BarButtonItem26
        '
        Me.BarButtonItem26.Caption = "BarButtonItem26"
        '
        'BarButtonItem27
        '
        Me.BarButtonItem27.Caption = "BarButtonItem27"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        '
        'BarButtonItem28
        '
        Me.BarButtonItem28.Caption = "BarButtonItem28"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarStaticItem1, Me.Status, Me.Desde, Me.Hasta, Me.BarButtonItem7, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem15, Me.BarButtonItem6, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem9, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem23, Me.BarButtonItem24, Me.BarButtonItem25, Me.BarButtonItem26, Me.BarButtonItem27, Me.BarButtonItem8, Me.BarButtonItem28})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage3})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemRadioGroup1, Me.RepositoryItemButtonEdit1, Me.RepositoryItemDateEdit1, Me.RepositoryItemDateEdit2, Me.RepositoryItemLookUpEdit2})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup3, Me.RibbonPageGroup4})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2, Me.RibbonPageGroup5, Me.RibbonPageGroup6})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "RibbonPage3"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarStaticItem1, Me.Status, Me.Desde, Me.Hasta})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem7, Me.BarButtonItem10})
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem11, Me.BarButtonItem12})
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem9, Me.BarButtonItem13})
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem14, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem23, Me.BarButtonItem24, Me.BarButtonItem25, Me.BarButtonItem26, Me.BarButtonItem27})
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem8, Me.BarButtonItem28})
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "RibbonPageGroup6"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar2, Me.Bar3, Me.Bar4})
        Me.BarManager1.DockControls.AddRange(New System.Windows.Forms.Control() {Me.barDockControlTop, Me.barDockControlBottom, Me.barDockControlLeft, Me.barDockControlRight, Me.StandaloneBarDockControl1, Me.StandaloneBarDockControl2, Me.StandaloneBarDockControl3, Me.StandaloneBarDockControl4})
        Me.BarManager1.Form = Me
        '
        'Bar1
        '
        Me.Bar1.BarName = "Bar1"
        Me.Bar1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem15, Me.BarButtonItem6, Me.BarButtonItem16})
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar1.Text = "Bar1"
        '
        'Bar2
        '
        Me.Bar2.BarName = "Bar2"
        Me.Bar2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem17, Me.BarButtonItem18})
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar2.StandaloneBarDockControl = Me.StandaloneBarDockControl2
        Me.Bar2.Text = "Bar2"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Bar3"
        Me.Bar3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem19, Me.BarButtonItem20})
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar3.StandaloneBarDockControl = Me.StandaloneBarDockControl3
        Me.Bar3.Text = "Bar3"
        '
        'Bar4
        '
        Me.Bar4.BarName = "Bar4"
        Me.Bar4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem4, Me.BarButtonItem5})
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
        Me.StandaloneBarDockControl2.Manager = Me.BarManager1
        Me.StandaloneBarDockControl3.Manager = Me.BarManager1
        Me.StandaloneBarDockControl4.Manager = Me.BarManager1
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.ProductosBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl2.Name = "GridControl2"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridControl3
        '
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        Me.GridControl3.Name = "GridControl3"
        '
        'GridControl5
        '
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.MainView = Me.GridView5
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        Me.GridControl5.Name = "GridControl5"
        '
        'GridControl4
        '
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GridControl4.Height = 200
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        Me.GridControl4.Name = "GridControl4"
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDResguardoFolio, Me.colCreatedBy, Me.colCreatedTime, Me.colEstado, Me.colFechaResguardo, Me.colIDEmpleado1, Me.colIDEmpleado21, Me.colIDEmpleado31, Me.colIDEmpleado41, Me.colNombre11, Me.colNombre21, Me.colNombre31, Me.colNombre41})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.colIDResguardoFolio.FieldName = "IDResguardoFolio"
        Me.colIDResguardoFolio.VisibleIndex = 0
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.VisibleIndex = 1
        Me.colCreatedTime.FieldName = "CreatedTime"
        Me.colCreatedTime.VisibleIndex = 2
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.VisibleIndex = 3
        Me.colFechaResguardo.FieldName = "FechaResguardo"
        Me.colFechaResguardo.VisibleIndex = 4
        Me.colIDEmpleado1.FieldName = "IDEmpleado1"
        Me.colIDEmpleado1.VisibleIndex = 5
        Me.colIDEmpleado21.FieldName = "IDEmpleado21"
        Me.colIDEmpleado21.VisibleIndex = 6
        Me.colIDEmpleado31.FieldName = "IDEmpleado31"
        Me.colIDEmpleado31.VisibleIndex = 7
        Me.colIDEmpleado41.FieldName = "IDEmpleado41"
        Me.colIDEmpleado41.VisibleIndex = 8
        Me.colNombre11.FieldName = "Nombre11"
        Me.colNombre11.VisibleIndex = 9
        Me.colNombre21.FieldName = "Nombre21"
        Me.colNombre21.VisibleIndex = 10
        Me.colNombre31.FieldName = "Nombre31"
        Me.colNombre31.VisibleIndex = 11
        Me.colNombre41.FieldName = "Nombre41"
        Me.colNombre41.VisibleIndex = 12
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDProducto, Me.colNombreProducto, Me.colPresentacion, Me.colIDTipoProd, Me.colNombreTipoProd, Me.colPPrecioCosto, Me.colIDEmpresa, Me.colSubcuenta, Me.colNParte, Me.colNSerie, Me.colModelo, Me.colVersion, Me.colMarca, Me.colSKU, Me.colPlacas, Me.colECO, Me.colMotorSerie, Me.colFechaCompra, Me.colAnaquel, Me.colAnaquel_Nivel, Me.colCategoria1, Me.colCategoria2, Me.GridColumn2})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.VisibleIndex = 0
        Me.colNombreProducto.FieldName = "NombreProducto"
        Me.colNombreProducto.VisibleIndex = 1
        Me.colPresentacion.FieldName = "Presentacion"
        Me.colPresentacion.VisibleIndex = 2
        Me.colIDTipoProd.FieldName = "IDTipoProd"
        Me.colIDTipoProd.VisibleIndex = 3
        Me.colNombreTipoProd.FieldName = "NombreTipoProd"
        Me.colNombreTipoProd.VisibleIndex = 4
        Me.colPPrecioCosto.FieldName = "PPrecioCosto"
        Me.colPPrecioCosto.VisibleIndex = 5
        Me.colIDEmpresa.FieldName = "IDEmpresa"
        Me.colIDEmpresa.VisibleIndex = 6
        Me.colSubcuenta.FieldName = "Subcuenta"
        Me.colSubcuenta.VisibleIndex = 7
        Me.colNParte.FieldName = "NParte"
        Me.colNParte.VisibleIndex = 8
        Me.colNSerie.FieldName = "NSerie"
        Me.colNSerie.VisibleIndex = 9
        Me.colModelo.FieldName = "Modelo"
        Me.colModelo.VisibleIndex = 10
        Me.colVersion.FieldName = "Version"
        Me.colVersion.VisibleIndex = 11
        Me.colMarca.FieldName = "Marca"
        Me.colMarca.VisibleIndex = 12
        Me.colSKU.FieldName = "SKU"
        Me.colSKU.VisibleIndex = 13
        Me.colPlacas.FieldName = "Placas"
        Me.colPlacas.VisibleIndex = 14
        Me.colECO.FieldName = "ECO"
        Me.colECO.VisibleIndex = 15
        Me.colMotorSerie.FieldName = "MotorSerie"
        Me.colMotorSerie.VisibleIndex = 16
        Me.colFechaCompra.FieldName = "FechaCompra"
        Me.colFechaCompra.VisibleIndex = 17
        Me.colAnaquel.FieldName = "Anaquel"
        Me.colAnaquel.VisibleIndex = 18
        Me.colAnaquel_Nivel.FieldName = "Anaquel_Nivel"
        Me.colAnaquel_Nivel.VisibleIndex = 19
        Me.colCategoria1.FieldName = "Categoria1"
        Me.colCategoria1.VisibleIndex = 20
        Me.colCategoria2.FieldName = "Categoria2"
        Me.colCategoria2.VisibleIndex = 21
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDResguardo, Me.colIDProducto1, Me.colIDEmpleado, Me.colFechaResguardo1, Me.colFechaDevolucion, Me.colFechaDevolicionReal, Me.colUbicacion, Me.colConcepto, Me.colIDResguardoFolio1, Me.colCreatedBy1, Me.colCreatedTime1, Me.colEstado1, Me.GridColumn1, Me.colCantidadDevuelta, Me.colCantidadEntregada})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.colIDResguardo.FieldName = "IDResguardo"
        Me.colIDResguardo.VisibleIndex = 0
        Me.colIDProducto1.FieldName = "IDProducto1"
        Me.colIDProducto1.VisibleIndex = 1
        Me.colIDEmpleado.FieldName = "IDEmpleado"
        Me.colIDEmpleado.VisibleIndex = 2
        Me.colFechaResguardo1.FieldName = "FechaResguardo1"
        Me.colFechaResguardo1.VisibleIndex = 3
        Me.colFechaDevolucion.FieldName = "FechaDevolucion"
        Me.colFechaDevolucion.VisibleIndex = 4
        Me.colFechaDevolicionReal.FieldName = "FechaDevolicionReal"
        Me.colFechaDevolicionReal.VisibleIndex = 5
        Me.colUbicacion.FieldName = "Ubicacion"
        Me.colUbicacion.VisibleIndex = 6
        Me.colConcepto.FieldName = "Concepto"
        Me.colConcepto.VisibleIndex = 7
        Me.colIDResguardoFolio1.FieldName = "IDResguardoFolio1"
        Me.colIDResguardoFolio1.VisibleIndex = 8
        Me.colCreatedBy1.FieldName = "CreatedBy1"
        Me.colCreatedBy1.VisibleIndex = 9
        Me.colCreatedTime1.FieldName = "CreatedTime1"
        Me.colCreatedTime1.VisibleIndex = 10
        Me.colEstado1.FieldName = "Estado1"
        Me.colEstado1.VisibleIndex = 11
        Me.colCantidadDevuelta.FieldName = "CantidadDevuelta"
        Me.colCantidadDevuelta.VisibleIndex = 13
        Me.colCantidadEntregada.FieldName = "CantidadEntregada"
        Me.colCantidadEntregada.VisibleIndex = 14
        '
        'GridView5
        '
        Me.GridView5.GridControl = Me.GridControl5
        Me.GridView5.Name = "GridView5"
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDProducto2, Me.colNombreProducto1, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.colAño, Me.colIDProducto3, Me.colFechaAplicacion, Me.colMontoOriginal, Me.colTasaDepreciacion, Me.colMesesUso, Me.colImporteDepreciacion, Me.colIDCheque, Me.colINPC1, Me.colINPC2, Me.colImporteDepreciadoActualizado, Me.colAjusteDepreciacion1, Me.colObservaciones, Me.colFechaInicial, Me.colFechaFinal, Me.colFechaINPC1, Me.colFechaINPC2, Me.GridColumn12, Me.colCondicionesDevolucion})
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridView4.Name = "GridView4"
        Me.colIDProducto2.FieldName = "IDProducto2"
        Me.colIDProducto2.VisibleIndex = 0
        Me.colNombreProducto1.FieldName = "NombreProducto1"
        Me.colNombreProducto1.VisibleIndex = 1
        Me.colAño.FieldName = "Año"
        Me.colAño.VisibleIndex = 11
        Me.colIDProducto3.FieldName = "IDProducto3"
        Me.colIDProducto3.VisibleIndex = 12
        Me.colFechaAplicacion.FieldName = "FechaAplicacion"
        Me.colFechaAplicacion.VisibleIndex = 13
        Me.colMontoOriginal.FieldName = "MontoOriginal"
        Me.colMontoOriginal.VisibleIndex = 14
        Me.colTasaDepreciacion.FieldName = "TasaDepreciacion"
        Me.colTasaDepreciacion.VisibleIndex = 15
        Me.colMesesUso.FieldName = "MesesUso"
        Me.colMesesUso.VisibleIndex = 16
        Me.colImporteDepreciacion.FieldName = "ImporteDepreciacion"
        Me.colImporteDepreciacion.VisibleIndex = 17
        Me.colIDCheque.FieldName = "IDCheque"
        Me.colIDCheque.VisibleIndex = 18
        Me.colINPC1.FieldName = "INPC1"
        Me.colINPC1.VisibleIndex = 19
        Me.colINPC2.FieldName = "INPC2"
        Me.colINPC2.VisibleIndex = 20
        Me.colImporteDepreciadoActualizado.FieldName = "ImporteDepreciadoActualizado"
        Me.colImporteDepreciadoActualizado.VisibleIndex = 21
        Me.colAjusteDepreciacion1.FieldName = "AjusteDepreciacion1"
        Me.colAjusteDepreciacion1.VisibleIndex = 22
        Me.colObservaciones.FieldName = "Observaciones"
        Me.colObservaciones.VisibleIndex = 23
        Me.colFechaInicial.FieldName = "FechaInicial"
        Me.colFechaInicial.VisibleIndex = 24
        Me.colFechaFinal.FieldName = "FechaFinal"
        Me.colFechaFinal.VisibleIndex = 25
        Me.colFechaINPC1.FieldName = "FechaINPC1"
        Me.colFechaINPC1.VisibleIndex = 26
        Me.colFechaINPC2.FieldName = "FechaINPC2"
        Me.colFechaINPC2.VisibleIndex = 27
        Me.colCondicionesDevolucion.FieldName = "CondicionesDevolucion"
        Me.colCondicionesDevolucion.VisibleIndex = 29
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.ButtonEdit2)
        Me.LayoutControl3.Controls.Add(Me.RadioGroup2)
        Me.LayoutControl3.Controls.Add(Me.SplitContainerControl2)
        Me.LayoutControl3.Root = Me.LayoutControlGroup3
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem1})
        Me.LayoutControlItem5.Control = Me.ButtonEdit2
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Text = "ButtonEdit2"
        Me.LayoutControlItem6.Control = Me.RadioGroup2
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Text = "RadioGroup2"
        Me.LayoutControlItem1.Control = Me.SplitContainerControl2
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Text = "SplitContainerControl2"
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Name = "LayoutControl3"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.RadioGroup1)
        Me.LayoutControl1.Controls.Add(Me.ButtonEdit1)
        Me.LayoutControl1.Controls.Add(Me.GridControl3)
        Me.LayoutControl1.Controls.Add(Me.LayoutControl2)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem7})
        Me.LayoutControlItem2.Control = Me.RadioGroup1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Text = "RadioGroup1"
        Me.LayoutControlItem3.Control = Me.ButtonEdit1
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Text = "ButtonEdit1"
        Me.LayoutControlItem4.Control = Me.GridControl3
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Text = "GridControl3"
        Me.LayoutControlItem7.Control = Me.LayoutControl2
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Text = "LayoutControl2"
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Name = "LayoutControl1"
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.TextEdit1)
        Me.LayoutControl2.Controls.Add(Me.FResguardoTxt)
        Me.LayoutControl2.Controls.Add(Me.NResguardoTxt)
        Me.LayoutControl2.Controls.Add(Me.StandaloneBarDockControl1)
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Name = "LayoutControl2"
        '
        'ClientPanel
        '
        Me.ClientPanel.Controls.Add(Me.GridControl2)
        Me.ClientPanel.Controls.Add(Me.XtraTabControl1)
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientPanel.Name = "ClientPanel"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage1)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage2)
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.XtraTabControl1.Height = 200
        Me.XtraTabControl1.Name = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.LayoutControl3)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Text = "XtraTabPage1"
        Me.ButtonEdit2.Name = "ButtonEdit2"
        Me.RadioGroup2.Name = "RadioGroup2"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.SplitContainerControl1)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.PanelControl1)
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LayoutControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Name = "PanelControl1"
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.ButtonEdit1.Name = "ButtonEdit1"
        Me.TextEdit1.Name = "TextEdit1"
        Me.FResguardoTxt.Name = "FResguardoTxt"
        Me.NResguardoTxt.Name = "NResguardoTxt"
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridControl5)
        Me.XtraTabPage2.Controls.Add(Me.StandaloneBarDockControl2)
        Me.XtraTabPage2.Controls.Add(Me.StandaloneBarDockControl3)
        Me.XtraTabPage2.Controls.Add(Me.GridControl4)
        Me.XtraTabPage2.Controls.Add(Me.SplitContainerControl3)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Text = "XtraTabPage2"
        Me.StandaloneBarDockControl2.Name = "StandaloneBarDockControl2"
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl3.Name = "StandaloneBarDockControl3"
        Me.StandaloneBarDockControl3.Dock = System.Windows.Forms.DockStyle.Top
        '
        'SplitContainerControl3
        '
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.StandaloneBarDockControl4)
        Me.SplitContainerControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitContainerControl3.Height = 200
        Me.SplitContainerControl3.Name = "SplitContainerControl3"
        Me.StandaloneBarDockControl4.Name = "StandaloneBarDockControl4"
        Me.StandaloneBarDockControl4.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'CustodyForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "CustodyForm"
        Me.Text = "CustodyForm"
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
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SYSAVIA As MbDataSet
    Friend WithEvents ProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SYSAVIA_AF As ElraDor.SYSAVIA_AF
    Friend WithEvents ResguardosControlBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDResguardoFolio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaResguardo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResguardosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RepositoryItemRadioGroup1 As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents Timer1 As Timer
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents colIDEmpleado1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDEmpleado21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDEmpleado31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDEmpleado41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombre11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombre21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombre31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombre41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Desde As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents Hasta As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents ButtonEdit2 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents RadioGroup2 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Timer2 As Timer
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDProducto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreProducto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPresentacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDTipoProd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreTipoProd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPrecioCosto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDEmpresa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubcuenta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNParte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNSerie As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModelo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVersion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMarca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKU As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlacas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colECO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMotorSerie As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaCompra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAnaquel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAnaquel_Nivel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCategoria1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCategoria2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents ButtonEdit1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDResguardo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProducto1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDEmpleado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaResguardo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaDevolucion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaDevolicionReal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbicacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colConcepto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDResguardoFolio1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedBy1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedTime1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidadDevuelta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidadEntregada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FResguardoTxt As DevExpress.XtraEditors.DateEdit
    Friend WithEvents NResguardoTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl3 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents GridControl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SplitContainerControl3 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents colIDProducto2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreProducto1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Bar4 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl4 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents ProductosDepreciacionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colAño As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProducto3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaAplicacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMontoOriginal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTasaDepreciacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMesesUso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporteDepreciacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCheque As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINPC1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINPC2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporteDepreciadoActualizado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAjusteDepreciacion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colObservaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaInicial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaFinal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaINPC1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaINPC2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colCondicionesDevolucion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem27 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents SeleccionadosLabel1 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem28 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
