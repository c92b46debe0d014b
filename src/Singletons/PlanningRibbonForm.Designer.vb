Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlanningRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.CRM_DS = New ElraDor.CRM_DS()
        Me.CRMProyectoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDProyecto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colObservaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDTipoProyecto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.DesdeEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.HastaEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.TareasPendientes = New System.Windows.Forms.BindingSource(Me.components)
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.CRMTareasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDTarea1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaRegistro1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaInicio1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaFinal1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDTipoTarea1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colObservaciones2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProyecto2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaRecordatorio1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AdvBandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colFechaRegistro = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaInicio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaFinal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDTipoTarea = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDProyecto1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colObservaciones1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaRecordatorio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDTarea = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.CRMTiposProyectosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.CRMTiposTareasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.SchedulerControl1 = New DevExpress.XtraScheduler.SchedulerControl()
        Me.SchedulerStorage1 = New DevExpress.XtraScheduler.SchedulerStorage()
        Me.colCliente_Descripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCliente_Nombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.EstadosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.EnviarMail = New DevExpress.XtraBars.Ribbon.RibbonPageCategory()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.SYSAVIA = New ElraDor.MbDataSet()
        Me.ClientesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDCliente1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colemail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrupoComercial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContacto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstado1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colColonia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMunicipio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSeleccionado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResultado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.colTarea_Status = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTarea_Resultado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.CronogramaBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.SchedulerControl2 = New DevExpress.XtraScheduler.SchedulerControl()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.CitasStorage = New DevExpress.XtraScheduler.SchedulerStorage()
        Me.CitasBindindSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl3 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.colIDProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCatalogo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCatalogo2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCatalogo3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCaracteristica1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCaracteristica2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCaracteristica3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemLookUpEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemLookUpEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colTarea_Status1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPersona_Nombre = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPersona_Email = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPersona_Telefono = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.CRMStatsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdvBandedGridView2 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colEstadistica = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.colPorcentajeProgreso = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colHorasAtraso = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.DesdeEdit, Me.BarButtonItem3, Me.HastaEdit, Me.Status, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem10, Me.BarButtonItem9, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem2, Me.BarButtonItem4, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem1, Me.BarButtonItem22, Me.BarButtonItem23})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.Pages.Add(Me.RibbonPage2)
        Me.RibbonControl.Pages.Add(Me.RibbonPage3)
        Me.RibbonControl.Pages.Add(Me.RibbonPage4)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage2.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage3.Groups.Add(Me.RibbonPageGroup4)
        Me.RibbonPage4.Groups.Add(Me.RibbonPageGroup5)
        Me.RibbonPage4.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPage2.Text = "RibbonPage2"
        Me.RibbonPage3.Text = "RibbonPage3"
        Me.RibbonPage4.Text = "RibbonPage4"
        Me.RibbonPageGroup2.ItemLinks.Add(Me.DesdeEdit)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.HastaEdit)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem11)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem12)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem13)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem2)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem4)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem14)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem15)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem16)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem17)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem18)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem19)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem20)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem21)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem1)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem22)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem23)
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.DesdeEdit.Caption = "DesdeEdit"
        Me.DesdeEdit.Edit = Me.RepositoryItemDateEdit1
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.HastaEdit.Caption = "HastaEdit"
        Me.HastaEdit.Edit = Me.RepositoryItemDateEdit2
        Me.Status.Caption = "Status"
        Me.Status.Edit = Me.RepositoryItemProgressBar1
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem14.Caption = "BarButtonItem14"
        Me.BarButtonItem15.Caption = "BarButtonItem15"
        Me.BarButtonItem16.Caption = "BarButtonItem16"
        Me.BarButtonItem17.Caption = "BarButtonItem17"
        Me.BarButtonItem18.Caption = "BarButtonItem18"
        Me.BarButtonItem19.Caption = "BarButtonItem19"
        Me.BarButtonItem20.Caption = "BarButtonItem20"
        Me.BarButtonItem21.Caption = "BarButtonItem21"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem22.Caption = "BarButtonItem22"
        Me.BarButtonItem23.Caption = "BarButtonItem23"
        Me.RibbonStatusBar.ItemLinks.Add(Me.Status)
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.Add(Me.Bar1)
        Me.BarManager1.Bars.Add(Me.Bar2)
        Me.BarManager1.Bars.Add(Me.Bar3)
        Me.DockManager1.Form = Me
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.StandaloneBarDockControl2.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl2)
        Me.StandaloneBarDockControl3.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl3)
        Me.CRMProyectoBindingSource.DataMember = "CRM_Proyecto"
        Me.CRMProyectoBindingSource.DataSource = Me.CRM_DS
        Me.TareasPendientes.DataSource = Me.CRM_DS
        Me.CRMTareasBindingSource.DataMember = "CRM_Tareas"
        Me.CRMTareasBindingSource.DataSource = Me.CRM_DS
        Me.CRMTiposProyectosBindingSource.DataSource = Me.CRM_DS
        Me.CRMTiposTareasBindingSource.DataSource = Me.CRM_DS
        Me.EstadosBindingSource.DataSource = Me.CRM_DS
        Me.ClientesBindingSource.DataMember = "Clientes"
        Me.ClientesBindingSource.DataSource = Me.SYSAVIA
        Me.CronogramaBinding.DataSource = Me.SYSAVIA
        Me.CitasBindindSource.DataSource = Me.SYSAVIA
        Me.ProductosBindingSource.DataMember = "Productos"
        Me.ProductosBindingSource.DataSource = Me.SYSAVIA
        Me.CRMStatsBindingSource.DataSource = Me.SYSAVIA
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.CRMProyectoBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemLookUpEdit2)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemLookUpEdit1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemDateEdit1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemDateEdit2)
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.ClientesBindingSource
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.ViewCollection.Add(Me.GridView3)
        Me.GridView3.GridControl = Me.GridControl3
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.CRMTareasBindingSource
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.Add(Me.GridView2)
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemLookUpEdit3)
        '
        'GridControl4
        '
        Me.GridControl4.DataSource = Me.CRMStatsBindingSource
        Me.GridControl4.MainView = Me.AdvBandedGridView2
        Me.GridControl4.ViewCollection.Add(Me.AdvBandedGridView2)
        Me.AdvBandedGridView2.GridControl = Me.GridControl4
        Me.GridControl4.RepositoryItems.Add(Me.RepositoryItemLookUpEdit4)
        Me.GridControl4.RepositoryItems.Add(Me.RepositoryItemLookUpEdit5)
        Me.GridControl4.RepositoryItems.Add(Me.RepositoryItemLookUpEdit6)
        Me.GridControl4.RepositoryItems.Add(Me.RepositoryItemLookUpEdit7)
        '
        'GridControl5
        '
        Me.RibbonControl.RepositoryItems.Add(Me.RepositoryItemProgressBar1)
        Me.RibbonControl.RepositoryItems.Add(Me.RepositoryItemProgressBar2)
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDProyecto, Me.colFecha, Me.colIDUser, Me.colIDCliente, Me.colObservaciones, Me.colIDTipoProyecto, Me.colEstado})
        Me.colIDProyecto.FieldName = "IDProyecto"
        Me.colIDProyecto.Visible = True
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Visible = True
        Me.colIDUser.FieldName = "IDUser"
        Me.colIDUser.Visible = True
        Me.colIDCliente.FieldName = "IDCliente"
        Me.colIDCliente.Visible = True
        Me.colObservaciones.FieldName = "Observaciones"
        Me.colObservaciones.Visible = True
        Me.colIDTipoProyecto.FieldName = "IDTipoProyecto"
        Me.colIDTipoProyecto.Visible = True
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.Visible = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDTarea1, Me.colFechaRegistro1, Me.colFechaInicio1, Me.colFechaFinal1, Me.colIDTipoTarea1, Me.colObservaciones2, Me.colIDProyecto2, Me.colFechaRecordatorio1, Me.colCliente_Descripcion, Me.colCliente_Nombre})
        Me.colIDTarea1.FieldName = "IDTarea"
        Me.colIDTarea1.Visible = True
        Me.colFechaRegistro1.FieldName = "FechaRegistro"
        Me.colFechaRegistro1.Visible = True
        Me.colFechaInicio1.FieldName = "FechaInicio"
        Me.colFechaInicio1.Visible = True
        Me.colFechaFinal1.FieldName = "FechaFinal"
        Me.colFechaFinal1.Visible = True
        Me.colIDTipoTarea1.FieldName = "IDTipoTarea"
        Me.colIDTipoTarea1.Visible = True
        Me.colObservaciones2.FieldName = "Observaciones"
        Me.colObservaciones2.Visible = True
        Me.colIDProyecto2.FieldName = "IDProyecto"
        Me.colIDProyecto2.Visible = True
        Me.colFechaRecordatorio1.FieldName = "FechaRecordatorio"
        Me.colFechaRecordatorio1.Visible = True
        Me.colCliente_Descripcion.FieldName = "Cliente_Descripcion"
        Me.colCliente_Descripcion.Visible = True
        Me.colCliente_Nombre.FieldName = "Cliente_Nombre"
        Me.colCliente_Nombre.Visible = True
        Me.AdvBandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFechaRegistro, Me.colFechaInicio, Me.colFechaFinal, Me.colIDTipoTarea, Me.colIDProyecto1, Me.GridColumn1, Me.colObservaciones1, Me.colFechaRecordatorio, Me.colIDTarea, Me.colTarea_Status1, Me.colPersona_Nombre, Me.colPersona_Email, Me.colPersona_Telefono})
        Me.colFechaRegistro.FieldName = "FechaRegistro"
        Me.colFechaRegistro.Visible = True
        Me.colFechaInicio.FieldName = "FechaInicio"
        Me.colFechaInicio.Visible = True
        Me.colFechaFinal.FieldName = "FechaFinal"
        Me.colFechaFinal.Visible = True
        Me.colIDTipoTarea.FieldName = "IDTipoTarea"
        Me.colIDTipoTarea.Visible = True
        Me.colIDProyecto1.FieldName = "IDProyecto"
        Me.colIDProyecto1.Visible = True
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.colObservaciones1.FieldName = "Observaciones"
        Me.colObservaciones1.Visible = True
        Me.colFechaRecordatorio.FieldName = "FechaRecordatorio"
        Me.colFechaRecordatorio.Visible = True
        Me.colIDTarea.FieldName = "IDTarea"
        Me.colIDTarea.Visible = True
        Me.colTarea_Status1.FieldName = "Tarea_Status"
        Me.colTarea_Status1.Visible = True
        Me.colPersona_Nombre.FieldName = "Persona_Nombre"
        Me.colPersona_Nombre.Visible = True
        Me.colPersona_Email.FieldName = "Persona_Email"
        Me.colPersona_Email.Visible = True
        Me.colPersona_Telefono.FieldName = "Persona_Telefono"
        Me.colPersona_Telefono.Visible = True
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDCliente1, Me.colNombreCliente, Me.colemail, Me.colGrupoComercial, Me.colContacto, Me.colEstado1, Me.colColonia, Me.colMunicipio, Me.colSeleccionado, Me.colResultado, Me.colTarea_Status, Me.colTarea_Resultado, Me.colIDProducto, Me.colIDCatalogo1, Me.colIDCatalogo2, Me.colIDCatalogo3, Me.colCaracteristica1, Me.colCaracteristica2, Me.colCaracteristica3})
        Me.colIDCliente1.FieldName = "IDCliente"
        Me.colIDCliente1.Visible = True
        Me.colNombreCliente.FieldName = "NombreCliente"
        Me.colNombreCliente.Visible = True
        Me.colemail.FieldName = "email"
        Me.colemail.Visible = True
        Me.colGrupoComercial.FieldName = "GrupoComercial"
        Me.colGrupoComercial.Visible = True
        Me.colContacto.FieldName = "Contacto"
        Me.colContacto.Visible = True
        Me.colEstado1.FieldName = "Estado"
        Me.colEstado1.Visible = True
        Me.colColonia.FieldName = "Colonia"
        Me.colColonia.Visible = True
        Me.colMunicipio.FieldName = "Municipio"
        Me.colMunicipio.Visible = True
        Me.colSeleccionado.FieldName = "Seleccionado"
        Me.colSeleccionado.Visible = True
        Me.colResultado.FieldName = "Resultado"
        Me.colResultado.Visible = True
        Me.colTarea_Status.FieldName = "Tarea_Status"
        Me.colTarea_Status.Visible = True
        Me.colTarea_Resultado.FieldName = "Tarea_Resultado"
        Me.colTarea_Resultado.Visible = True
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.Visible = True
        Me.colIDCatalogo1.FieldName = "IDCatalogo1"
        Me.colIDCatalogo1.Visible = True
        Me.colIDCatalogo2.FieldName = "IDCatalogo2"
        Me.colIDCatalogo2.Visible = True
        Me.colIDCatalogo3.FieldName = "IDCatalogo3"
        Me.colIDCatalogo3.Visible = True
        Me.colCaracteristica1.FieldName = "Caracteristica1"
        Me.colCaracteristica1.Visible = True
        Me.colCaracteristica2.FieldName = "Caracteristica2"
        Me.colCaracteristica2.Visible = True
        Me.colCaracteristica3.FieldName = "Caracteristica3"
        Me.colCaracteristica3.Visible = True
        Me.AdvBandedGridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colEstadistica, Me.colValor, Me.BandedGridColumn1, Me.colPorcentajeProgreso, Me.colHorasAtraso})
        Me.colEstadistica.FieldName = "Estadistica"
        Me.colEstadistica.Visible = True
        Me.colValor.FieldName = "Valor"
        Me.colValor.Visible = True
        Me.BandedGridColumn1.Caption = "BandedGridColumn1"
        Me.BandedGridColumn1.Visible = True
        Me.colPorcentajeProgreso.FieldName = "PorcentajeProgreso"
        Me.colPorcentajeProgreso.Visible = True
        Me.colHorasAtraso.FieldName = "HorasAtraso"
        Me.colHorasAtraso.Visible = True
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabPage1.Text = "XtraTabPage1"
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel1.Width = 186
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl2.Height = 200
        Me.XtraTabPage3.Text = "XtraTabPage3"
        Me.SchedulerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabPage4.Text = "XtraTabPage4"
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.XtraTabPage2.Text = "XtraTabPage2"
        Me.DockPanel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel2.Width = 186
        Me.DockPanel2.Text = "DockPanel2"
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.SchedulerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StandaloneBarDockControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelContainer1.Text = "panelContainer1"
        Me.DockPanel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel3.Width = 186
        Me.DockPanel3.Text = "DockPanel3"
        Me.DockPanel3_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientPanel.Controls.Add(Me.XtraTabControl1)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage1)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage3)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage4)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage2)
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1_Container.Controls.Add(Me.GridControl3)
        Me.DockPanel1_Container.Controls.Add(Me.GridControl2)
        Me.XtraTabPage3.Controls.Add(Me.SchedulerControl1)
        Me.XtraTabPage4.Controls.Add(Me.GridControl4)
        Me.XtraTabPage4.Controls.Add(Me.StandaloneBarDockControl1)
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2_Container.Controls.Add(Me.SchedulerControl2)
        Me.DockPanel2_Container.Controls.Add(Me.StandaloneBarDockControl2)
        Me.DockPanel2_Container.Controls.Add(Me.StandaloneBarDockControl3)
        Me.DockPanel3.Controls.Add(Me.DockPanel3_Container)
        Me.DockPanel3_Container.Controls.Add(Me.GridControl5)
        '
        'PlanningRibbonForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.DockPanel3)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "PlanningRibbonForm"
        Me.Text = "PlanningRibbonForm"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CRM_DS As ElraDor.CRM_DS
    Friend WithEvents CRMProyectoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDProyecto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colObservaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDTipoProyecto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents DesdeEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents HastaEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents TareasPendientes As System.Windows.Forms.BindingSource
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CRMTareasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDTarea1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaRegistro1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaInicio1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaFinal1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDTipoTarea1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colObservaciones2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProyecto2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaRecordatorio1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AdvBandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colFechaRegistro As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaInicio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaFinal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDTipoTarea As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDProyecto1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colObservaciones1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaRecordatorio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDTarea As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents CRMTiposProyectosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents CRMTiposTareasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SchedulerControl1 As DevExpress.XtraScheduler.SchedulerControl
    Friend WithEvents SchedulerStorage1 As DevExpress.XtraScheduler.SchedulerStorage
    Friend WithEvents colCliente_Descripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCliente_Nombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents EstadosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents EnviarMail As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents ClientesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDCliente1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colemail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGrupoComercial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContacto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colColonia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMunicipio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSeleccionado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResultado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colTarea_Status As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTarea_Resultado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents CronogramaBinding As System.Windows.Forms.BindingSource
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents SchedulerControl2 As DevExpress.XtraScheduler.SchedulerControl
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CitasStorage As DevExpress.XtraScheduler.SchedulerStorage
    Friend WithEvents CitasBindindSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl3 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents colIDProducto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCatalogo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCatalogo2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCatalogo3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCaracteristica1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCaracteristica2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCaracteristica3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemLookUpEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit7 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colTarea_Status1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPersona_Nombre As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPersona_Email As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPersona_Telefono As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents CRMStatsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AdvBandedGridView2 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colEstadistica As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colPorcentajeProgreso As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemProgressBar2 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colHorasAtraso As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
End Class
End Namespace
