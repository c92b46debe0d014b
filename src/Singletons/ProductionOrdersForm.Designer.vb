Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProductionOrdersForm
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
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Desde = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.Hasta = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.DSProduccion = New Global.ElraDor.DSProduccion()
        Me.ProduccionPROCESOSORDENESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ProduccionORDENESPRINCIPALBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDOrden = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedBy1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedTime1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaInicio1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaFinal1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemRadioGroup1 = New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.ProduccionPROCESOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CargaDS = New System.ComponentModel.BackgroundWorker()
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.SYSAVIA = New Global.ElraDor.MbDataSet()
        Me.RepositoryItemDateEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageCategory1 = New DevExpress.XtraBars.Ribbon.RibbonPageCategory()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.ProduccionPROCESOORDENESRELACIONESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDProduccionRelacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDOrdenProduccion1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDDocumento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoRelacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ProcesosTree = New DevExpress.XtraTreeList.TreeList()
        Me.colCodigoProceso = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colNombreProceso = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colNombreCorto = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colDescripcion1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colIDProducto = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colLineaProduccion = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colClasificacion = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colHorasProduccion = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarProcesosAplicados = New DevExpress.XtraBars.Bar()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.ProcesosAplicados = New DevExpress.XtraTreeList.TreeList()
        Me.colNombreProceso1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colMinutosInicio = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colHorasProduccion1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colMinutosFinalizacion = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colMinutosMuertos = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colFechaEntrega = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colObservaciones = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colIDOrden1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colIDOrdenProduccion = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colFechaCreado = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colFechaInicio = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colFechaFinal = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colCreatedBy = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colCreatedTime = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colCantidadOrdenada = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colEstado1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colArea = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.Bar6 = New DevExpress.XtraBars.Bar()
        Me.VerDocBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl3 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DocumentosRelacionadosGrid = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.ExpandiAll = New DevExpress.XtraBars.BarButtonItem()
        Me.colIDProceso = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.ColapseAll = New DevExpress.XtraBars.BarButtonItem()
        Me.VerMateriales = New DevExpress.XtraBars.BarButtonItem()
        Me.ProduccionPROCESOSORDENESMATERIALESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.ProduccionPROCESOORDENESRELACIONESBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDProduccionRelacion1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDOrdenProduccion3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDDocumento1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoRelacion1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreMovimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImporteEntradas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImporteSalidas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedBy2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostoAcumulado = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.MaterialesView = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colNombreProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDOrdenProduccion_Material = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDOrdenProduccion2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDProducto1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoMaterial = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPresentacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colCantidadRequerida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colVolumenMateriales = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCantidadConsumida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.treeListBand1 = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.treeListBand2 = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.treeListBand5 = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.treeListBand4 = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.treeListBand3 = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl4 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.CancelBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.SuspendLayout()
        '
        'SYSAVIA
        '
        Me.SYSAVIA.DataSetName = "MbDataSet"
        Me.SYSAVIA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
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
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        '
        'Status
        '
        Me.Status.Caption = "Status"
        Me.Status.Edit = Me.RepositoryItemProgressBar1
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
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        '
        'VerDocBtn
        '
        Me.VerDocBtn.Caption = "VerDocBtn"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        '
        'ExpandiAll
        '
        Me.ExpandiAll.Caption = "ExpandiAll"
        '
        'ColapseAll
        '
        Me.ColapseAll.Caption = "ColapseAll"
        '
        'VerMateriales
        '
        Me.VerMateriales.Caption = "VerMateriales"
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
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = "BarButtonItem20"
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
        'CancelBtn
        '
        Me.CancelBtn.Caption = "CancelBtn"
        '
        'BarButtonItem24
        '
        Me.BarButtonItem24.Caption = "BarButtonItem24"
        '
        'BarButtonItem25
        '
        Me.BarButtonItem25.Caption = "BarButtonItem25"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.Desde, Me.Hasta, Me.BarButtonItem4, Me.BarButtonItem5, Me.Status, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem6, Me.BarButtonItem13, Me.VerDocBtn, Me.BarButtonItem3, Me.BarButtonItem7, Me.ExpandiAll, Me.ColapseAll, Me.VerMateriales, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem23, Me.CancelBtn, Me.BarButtonItem24, Me.BarButtonItem25})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.PageCategories.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageCategory() {Me.RibbonPageCategory1})
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2, Me.RibbonPage3})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEdit1, Me.RepositoryItemDateEdit2, Me.RepositoryItemRadioGroup1, Me.RepositoryItemProgressBar1, Me.RepositoryItemDateEdit3})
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
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup5, Me.RibbonPageGroup6})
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
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.Desde, Me.Hasta})
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem4, Me.BarButtonItem5, Me.Status, Me.BarButtonItem8})
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem6, Me.BarButtonItem13})
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem17})
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem18})
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "RibbonPageGroup6"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.BarProcesosAplicados, Me.Bar6, Me.Bar2})
        Me.BarManager1.DockControls.AddRange(New System.Windows.Forms.Control() {Me.barDockControlLeft, Me.barDockControlRight, Me.StandaloneBarDockControl1, Me.StandaloneBarDockControl2, Me.StandaloneBarDockControl3, Me.StandaloneBarDockControl4})
        Me.BarManager1.Form = Me
        '
        'Bar1
        '
        Me.Bar1.BarName = "Bar1"
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar1.Text = "Bar1"
        '
        'BarProcesosAplicados
        '
        Me.BarProcesosAplicados.BarName = "BarProcesosAplicados"
        Me.BarProcesosAplicados.Text = "BarProcesosAplicados"
        '
        'Bar6
        '
        Me.Bar6.BarName = "Bar6"
        Me.Bar6.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.VerDocBtn, Me.BarButtonItem3, Me.BarButtonItem7, Me.ExpandiAll, Me.ColapseAll, Me.VerMateriales, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16})
        Me.Bar6.Text = "Bar6"
        '
        'Bar2
        '
        Me.Bar2.BarName = "Bar2"
        Me.Bar2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem23, Me.CancelBtn, Me.BarButtonItem24, Me.BarButtonItem25})
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar2.StandaloneBarDockControl = Me.StandaloneBarDockControl2
        Me.Bar2.Text = "Bar2"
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
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl2.Name = "GridControl2"
        '
        'GridControl3
        '
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        Me.GridControl3.Name = "GridControl3"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.DocumentosRelacionadosGrid
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.DocumentosRelacionadosGrid})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridControl5
        '
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.MainView = Me.MaterialesView
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.MaterialesView})
        Me.GridControl5.Name = "GridControl5"
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDOrden, Me.colDescripcion, Me.colEstado, Me.colCreatedBy1, Me.colCreatedTime1, Me.colFechaInicio1, Me.colFechaFinal1})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.colIDOrden.FieldName = "IDOrden"
        Me.colIDOrden.VisibleIndex = 0
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.VisibleIndex = 1
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.VisibleIndex = 2
        Me.colCreatedBy1.FieldName = "CreatedBy1"
        Me.colCreatedBy1.VisibleIndex = 3
        Me.colCreatedTime1.FieldName = "CreatedTime1"
        Me.colCreatedTime1.VisibleIndex = 4
        Me.colFechaInicio1.FieldName = "FechaInicio1"
        Me.colFechaInicio1.VisibleIndex = 5
        Me.colFechaFinal1.FieldName = "FechaFinal1"
        Me.colFechaFinal1.VisibleIndex = 6
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDProduccionRelacion, Me.colIDOrdenProduccion1, Me.colIDDocumento, Me.colTipoRelacion, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.colIDProduccionRelacion.FieldName = "IDProduccionRelacion"
        Me.colIDProduccionRelacion.VisibleIndex = 0
        Me.colIDOrdenProduccion1.FieldName = "IDOrdenProduccion1"
        Me.colIDOrdenProduccion1.VisibleIndex = 1
        Me.colIDDocumento.FieldName = "IDDocumento"
        Me.colIDDocumento.VisibleIndex = 2
        Me.colTipoRelacion.FieldName = "TipoRelacion"
        Me.colTipoRelacion.VisibleIndex = 3
        '
        'DocumentosRelacionadosGrid
        '
        Me.DocumentosRelacionadosGrid.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDProduccionRelacion1, Me.colIDOrdenProduccion3, Me.colIDDocumento1, Me.colTipoRelacion1, Me.colNombreMovimiento, Me.colImporteEntradas, Me.colImporteSalidas, Me.colCreatedBy2, Me.colFecha})
        Me.DocumentosRelacionadosGrid.GridControl = Me.GridControl1
        Me.DocumentosRelacionadosGrid.Name = "DocumentosRelacionadosGrid"
        Me.colIDProduccionRelacion1.FieldName = "IDProduccionRelacion1"
        Me.colIDProduccionRelacion1.VisibleIndex = 0
        Me.colIDOrdenProduccion3.FieldName = "IDOrdenProduccion3"
        Me.colIDOrdenProduccion3.VisibleIndex = 1
        Me.colIDDocumento1.FieldName = "IDDocumento1"
        Me.colIDDocumento1.VisibleIndex = 2
        Me.colTipoRelacion1.FieldName = "TipoRelacion1"
        Me.colTipoRelacion1.VisibleIndex = 3
        Me.colNombreMovimiento.FieldName = "NombreMovimiento"
        Me.colNombreMovimiento.VisibleIndex = 4
        Me.colImporteEntradas.FieldName = "ImporteEntradas"
        Me.colImporteEntradas.VisibleIndex = 5
        Me.colImporteSalidas.FieldName = "ImporteSalidas"
        Me.colImporteSalidas.VisibleIndex = 6
        Me.colCreatedBy2.FieldName = "CreatedBy2"
        Me.colCreatedBy2.VisibleIndex = 7
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.VisibleIndex = 8
        '
        'MaterialesView
        '
        Me.MaterialesView.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colNombreProducto, Me.colIDOrdenProduccion_Material, Me.colIDOrdenProduccion2, Me.colIDProducto1, Me.colTipoMaterial, Me.colPresentacion, Me.colCantidadRequerida, Me.colVolumenMateriales, Me.colCantidadConsumida})
        Me.MaterialesView.GridControl = Me.GridControl5
        Me.MaterialesView.Name = "MaterialesView"
        Me.colNombreProducto.FieldName = "NombreProducto"
        Me.colNombreProducto.VisibleIndex = 0
        Me.colIDOrdenProduccion_Material.FieldName = "IDOrdenProduccion_Material"
        Me.colIDOrdenProduccion_Material.VisibleIndex = 1
        Me.colIDOrdenProduccion2.FieldName = "IDOrdenProduccion2"
        Me.colIDOrdenProduccion2.VisibleIndex = 2
        Me.colIDProducto1.FieldName = "IDProducto1"
        Me.colIDProducto1.VisibleIndex = 3
        Me.colTipoMaterial.FieldName = "TipoMaterial"
        Me.colTipoMaterial.VisibleIndex = 4
        Me.colPresentacion.FieldName = "Presentacion"
        Me.colPresentacion.VisibleIndex = 5
        Me.colCantidadRequerida.FieldName = "CantidadRequerida"
        Me.colCantidadRequerida.VisibleIndex = 6
        Me.colVolumenMateriales.FieldName = "VolumenMateriales"
        Me.colVolumenMateriales.VisibleIndex = 7
        Me.colCantidadConsumida.FieldName = "CantidadConsumida"
        Me.colCantidadConsumida.VisibleIndex = 8
        '
        'ProcesosTree
        '
        Me.ProcesosTree.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.colCodigoProceso, Me.colNombreProceso, Me.colNombreCorto, Me.colDescripcion1, Me.colIDProducto, Me.colLineaProduccion, Me.colClasificacion, Me.colHorasProduccion, Me.colNombreProceso1, Me.colMinutosInicio, Me.colHorasProduccion1, Me.colMinutosFinalizacion, Me.colMinutosMuertos, Me.colFechaEntrega, Me.colObservaciones, Me.colIDOrden1, Me.colIDOrdenProduccion, Me.colFechaCreado, Me.colFechaInicio, Me.colFechaFinal, Me.colCreatedBy, Me.colCreatedTime, Me.colCantidadOrdenada, Me.colEstado1, Me.colArea, Me.colIDProceso, Me.colCostoAcumulado})
        Me.ProcesosTree.Dock = System.Windows.Forms.DockStyle.Top
        Me.ProcesosTree.Height = 200
        Me.ProcesosTree.Name = "ProcesosTree"
        Me.colCodigoProceso.FieldName = "CodigoProceso"
        Me.colCodigoProceso.Visible = True
        Me.colNombreProceso.FieldName = "NombreProceso"
        Me.colNombreProceso.Visible = True
        Me.colNombreCorto.FieldName = "NombreCorto"
        Me.colNombreCorto.Visible = True
        Me.colDescripcion1.FieldName = "Descripcion1"
        Me.colDescripcion1.Visible = True
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.Visible = True
        Me.colLineaProduccion.FieldName = "LineaProduccion"
        Me.colLineaProduccion.Visible = True
        Me.colClasificacion.FieldName = "Clasificacion"
        Me.colClasificacion.Visible = True
        Me.colHorasProduccion.FieldName = "HorasProduccion"
        Me.colHorasProduccion.Visible = True
        Me.colNombreProceso1.FieldName = "NombreProceso1"
        Me.colNombreProceso1.Visible = True
        Me.colMinutosInicio.FieldName = "MinutosInicio"
        Me.colMinutosInicio.Visible = True
        Me.colHorasProduccion1.FieldName = "HorasProduccion1"
        Me.colHorasProduccion1.Visible = True
        Me.colMinutosFinalizacion.FieldName = "MinutosFinalizacion"
        Me.colMinutosFinalizacion.Visible = True
        Me.colMinutosMuertos.FieldName = "MinutosMuertos"
        Me.colMinutosMuertos.Visible = True
        Me.colFechaEntrega.FieldName = "FechaEntrega"
        Me.colFechaEntrega.Visible = True
        Me.colObservaciones.FieldName = "Observaciones"
        Me.colObservaciones.Visible = True
        Me.colIDOrden1.FieldName = "IDOrden1"
        Me.colIDOrden1.Visible = True
        Me.colIDOrdenProduccion.FieldName = "IDOrdenProduccion"
        Me.colIDOrdenProduccion.Visible = True
        Me.colFechaCreado.FieldName = "FechaCreado"
        Me.colFechaCreado.Visible = True
        Me.colFechaInicio.FieldName = "FechaInicio"
        Me.colFechaInicio.Visible = True
        Me.colFechaFinal.FieldName = "FechaFinal"
        Me.colFechaFinal.Visible = True
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.Visible = True
        Me.colCreatedTime.FieldName = "CreatedTime"
        Me.colCreatedTime.Visible = True
        Me.colCantidadOrdenada.FieldName = "CantidadOrdenada"
        Me.colCantidadOrdenada.Visible = True
        Me.colEstado1.FieldName = "Estado1"
        Me.colEstado1.Visible = True
        Me.colArea.FieldName = "Area"
        Me.colArea.Visible = True
        Me.colIDProceso.FieldName = "IDProceso"
        Me.colIDProceso.Visible = True
        Me.colCostoAcumulado.FieldName = "CostoAcumulado"
        Me.colCostoAcumulado.Visible = True
        '
        'ProcesosAplicados
        '
        Me.ProcesosAplicados.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.colCodigoProceso, Me.colNombreProceso, Me.colNombreCorto, Me.colDescripcion1, Me.colIDProducto, Me.colLineaProduccion, Me.colClasificacion, Me.colHorasProduccion, Me.colNombreProceso1, Me.colMinutosInicio, Me.colHorasProduccion1, Me.colMinutosFinalizacion, Me.colMinutosMuertos, Me.colFechaEntrega, Me.colObservaciones, Me.colIDOrden1, Me.colIDOrdenProduccion, Me.colFechaCreado, Me.colFechaInicio, Me.colFechaFinal, Me.colCreatedBy, Me.colCreatedTime, Me.colCantidadOrdenada, Me.colEstado1, Me.colArea, Me.colIDProceso, Me.colCostoAcumulado})
        Me.ProcesosAplicados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProcesosAplicados.Name = "ProcesosAplicados"
        Me.colCodigoProceso.FieldName = "CodigoProceso"
        Me.colCodigoProceso.Visible = True
        Me.colNombreProceso.FieldName = "NombreProceso"
        Me.colNombreProceso.Visible = True
        Me.colNombreCorto.FieldName = "NombreCorto"
        Me.colNombreCorto.Visible = True
        Me.colDescripcion1.FieldName = "Descripcion1"
        Me.colDescripcion1.Visible = True
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.Visible = True
        Me.colLineaProduccion.FieldName = "LineaProduccion"
        Me.colLineaProduccion.Visible = True
        Me.colClasificacion.FieldName = "Clasificacion"
        Me.colClasificacion.Visible = True
        Me.colHorasProduccion.FieldName = "HorasProduccion"
        Me.colHorasProduccion.Visible = True
        Me.colNombreProceso1.FieldName = "NombreProceso1"
        Me.colNombreProceso1.Visible = True
        Me.colMinutosInicio.FieldName = "MinutosInicio"
        Me.colMinutosInicio.Visible = True
        Me.colHorasProduccion1.FieldName = "HorasProduccion1"
        Me.colHorasProduccion1.Visible = True
        Me.colMinutosFinalizacion.FieldName = "MinutosFinalizacion"
        Me.colMinutosFinalizacion.Visible = True
        Me.colMinutosMuertos.FieldName = "MinutosMuertos"
        Me.colMinutosMuertos.Visible = True
        Me.colFechaEntrega.FieldName = "FechaEntrega"
        Me.colFechaEntrega.Visible = True
        Me.colObservaciones.FieldName = "Observaciones"
        Me.colObservaciones.Visible = True
        Me.colIDOrden1.FieldName = "IDOrden1"
        Me.colIDOrden1.Visible = True
        Me.colIDOrdenProduccion.FieldName = "IDOrdenProduccion"
        Me.colIDOrdenProduccion.Visible = True
        Me.colFechaCreado.FieldName = "FechaCreado"
        Me.colFechaCreado.Visible = True
        Me.colFechaInicio.FieldName = "FechaInicio"
        Me.colFechaInicio.Visible = True
        Me.colFechaFinal.FieldName = "FechaFinal"
        Me.colFechaFinal.Visible = True
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.Visible = True
        Me.colCreatedTime.FieldName = "CreatedTime"
        Me.colCreatedTime.Visible = True
        Me.colCantidadOrdenada.FieldName = "CantidadOrdenada"
        Me.colCantidadOrdenada.Visible = True
        Me.colEstado1.FieldName = "Estado1"
        Me.colEstado1.Visible = True
        Me.colArea.FieldName = "Area"
        Me.colArea.Visible = True
        Me.colIDProceso.FieldName = "IDProceso"
        Me.colIDProceso.Visible = True
        Me.colCostoAcumulado.FieldName = "CostoAcumulado"
        Me.colCostoAcumulado.Visible = True
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl2)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.XtraTabControl1)
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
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
        Me.XtraTabPage2.Controls.Add(Me.ProcesosTree)
        Me.XtraTabPage2.Controls.Add(Me.XtraTabControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Text = "XtraTabPage2"
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.TabPages.Add(Me.XtraTabPage3)
        Me.XtraTabControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.XtraTabControl2.Height = 200
        Me.XtraTabControl2.Name = "XtraTabControl2"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.StandaloneBarDockControl1)
        Me.XtraTabPage3.Controls.Add(Me.StandaloneBarDockControl2)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Text = "XtraTabPage3"
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl2.Name = "StandaloneBarDockControl2"
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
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
        Me.DockPanel1_Container.Controls.Add(Me.ProcesosAplicados)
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
        Me.DockPanel2_Container.Controls.Add(Me.StandaloneBarDockControl3)
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.StandaloneBarDockControl3.Name = "StandaloneBarDockControl3"
        Me.StandaloneBarDockControl3.Dock = System.Windows.Forms.DockStyle.Top
        '
        'panelContainer1
        '
        Me.panelContainer1.Dock = System.Windows.Forms.DockStyle.Right
        Me.panelContainer1.Width = 300
        Me.panelContainer1.Name = "panelContainer1"
        Me.panelContainer1.Text = "panelContainer1"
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
        Me.DockPanel3_Container.Controls.Add(Me.GridControl5)
        Me.DockPanel3_Container.Controls.Add(Me.StandaloneBarDockControl4)
        Me.DockPanel3_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel3_Container.Name = "DockPanel3_Container"
        Me.StandaloneBarDockControl4.Name = "StandaloneBarDockControl4"
        Me.StandaloneBarDockControl4.Dock = System.Windows.Forms.DockStyle.Top
        '
        'ProductionOrdersForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.panelContainer1)
        Me.Controls.Add(Me.DockPanel3)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "ProductionOrdersForm"
        Me.Text = "ProductionOrdersForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Desde As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents Hasta As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DSProduccion As Global.ElraDor.DSProduccion
    Friend WithEvents ProduccionPROCESOSORDENESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ProduccionORDENESPRINCIPALBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDOrden As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedBy1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedTime1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaInicio1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaFinal1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemRadioGroup1 As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ProduccionPROCESOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CargaDS As System.ComponentModel.BackgroundWorker
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents SYSAVIA As Global.ElraDor.MbDataSet
    Friend WithEvents RepositoryItemDateEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageCategory1 As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ProduccionPROCESOORDENESRELACIONESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDProduccionRelacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDOrdenProduccion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoRelacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ProcesosTree As DevExpress.XtraTreeList.TreeList
    Friend WithEvents colCodigoProceso As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNombreProceso As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNombreCorto As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDescripcion1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colIDProducto As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colLineaProduccion As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colClasificacion As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHorasProduccion As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents XtraTabControl2 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarProcesosAplicados As DevExpress.XtraBars.Bar
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents ProcesosAplicados As DevExpress.XtraTreeList.TreeList
    Friend WithEvents colNombreProceso1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colMinutosInicio As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHorasProduccion1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colMinutosFinalizacion As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colMinutosMuertos As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colFechaEntrega As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colObservaciones As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colIDOrden1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colIDOrdenProduccion As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colFechaCreado As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colFechaInicio As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colFechaFinal As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCreatedTime As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCantidadOrdenada As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colEstado1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colArea As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents Bar6 As DevExpress.XtraBars.Bar
    Friend WithEvents VerDocBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl3 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DocumentosRelacionadosGrid As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ExpandiAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colIDProceso As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents ColapseAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents VerMateriales As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ProduccionPROCESOSORDENESMATERIALESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents ProduccionPROCESOORDENESRELACIONESBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents colIDProduccionRelacion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDOrdenProduccion3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDDocumento1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoRelacion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporteEntradas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporteSalidas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedBy2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostoAcumulado As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents MaterialesView As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colNombreProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDOrdenProduccion_Material As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDOrdenProduccion2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDProducto1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoMaterial As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPresentacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colCantidadRequerida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVolumenMateriales As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCantidadConsumida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents treeListBand1 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand2 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand5 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand4 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand3 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl4 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CancelBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
