Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdministrationForm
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
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SYSAVIA = New ElraDor.SYSAVIA_Administracion()
        Me.USUARIOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdvBandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colIDUser = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreCompleto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRoles = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colemail = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.PERMISOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDPermiso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colTipoMovimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.USUARIOSPERMISOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDPermiso1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDUser1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colObservaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDUserGranter = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPass = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.USUARIOSFILTROSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.TiposMovimientoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl7 = New DevExpress.XtraGrid.GridControl()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.USUARIOSCONFIGURACIONESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDUser3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDConfiguracion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SYSAVIA1 = New ElraDor.MbDataSet()
        Me.TiposProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.colDepartamento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAccess = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAccess1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.colBlocked = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRazonBlocked = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBlockedHasta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValidoHasta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem27 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem28 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem29 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem30 = New DevExpress.XtraBars.BarButtonItem()
        Me.colTipo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem31 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem33 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem34 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem35 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem36 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem37 = New DevExpress.XtraBars.BarButtonItem()
        Me.CUENTAS1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RRHHJornadasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem38 = New DevExpress.XtraBars.BarButtonItem()
        Me.PolizasAutomaticasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem39 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem41 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem42 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem43 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemComboBox4 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BarButtonItem44 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem46 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem47 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BarButtonItem48 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem49 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItem51 = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem50 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarButtonItem32 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemComboBox5 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BarButtonItem52 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem53 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem54 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.colTipoMovimiento1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreMovimiento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colGrupo1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIndexIcon = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreCorto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFuncionSys1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFuncionSys2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSigno = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMostrarEnModulo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.TokenGato = New DevExpress.XtraEditors.Repository.RepositoryItemTokenEdit()
        Me.colNombreCorto2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemComboBox7 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colNoMostrarEnListados = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreImpresion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreImpresion2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colInactivo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoCatPresupuesto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAllowedRelatedDoc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPVDejarComoCuentaCobrar = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRequiereDetalleArea = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRequiereDetalleActivos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRequiereDetalleObra = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRequiereDetallePartidaP = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRequiereAutorizacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRequiereValidacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNotificarAutorizarUsuarios = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.TokenComa = New DevExpress.XtraEditors.Repository.RepositoryItemTokenEdit()
        Me.colNotificarCrearUsuarios = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colProductosBindingFilter = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClientesBindingFilter = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.Status = New DevExpress.XtraBars.BarStaticItem()
        Me.colAplicarUnaVez = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand9 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem55 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIDFiltro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox3 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colIDUser2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFiltro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel4 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel4_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.StandaloneBarDockControl3 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.DockPanel5 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel5_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.panelContainer3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel6 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel6_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl6 = New DevExpress.XtraGrid.GridControl()
        Me.AdvBandedGridView2 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand10 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.UsuariosInactivosBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.PermisosDock = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel7_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.panelContainer2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.Bar4 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem56 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl4 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarButtonItem57 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem58 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem40 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem59 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand12 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIDEmpleado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.gridBand11 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.SYSAVIA_RRHH = New ElraDor.EmployeesDataSet()
        Me.RRHHEMPLEADOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem45 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem60 = New DevExpress.XtraBars.BarButtonItem()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem4, Me.BarButtonItem3, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem23, Me.BarButtonItem24, Me.BarButtonItem25, Me.BarButtonItem26, Me.BarButtonItem27, Me.BarButtonItem28, Me.BarButtonItem29, Me.BarButtonItem30, Me.BarButtonItem31, Me.BarButtonItem33, Me.BarButtonItem34, Me.BarButtonItem35, Me.BarButtonItem36, Me.BarButtonItem37, Me.BarButtonItem38, Me.BarButtonItem39, Me.BarButtonItem41, Me.BarButtonItem42, Me.BarButtonItem43, Me.BarButtonItem44, Me.BarButtonItem46, Me.BarButtonItem47, Me.BarButtonItem48, Me.BarButtonItem11, Me.BarButtonItem49, Me.BarButtonItem51, Me.BarButtonItem50, Me.BarButtonItem32, Me.BarButtonItem52, Me.BarButtonItem53, Me.BarButtonItem54, Me.BarSubItem1, Me.BarSubItem2, Me.Status, Me.BarButtonItem55, Me.BarButtonItem56, Me.BarButtonItem57, Me.BarButtonItem58, Me.BarButtonItem40, Me.BarSubItem3, Me.BarButtonItem59, Me.BarButtonItem45, Me.BarButtonItem60})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.Pages.Add(Me.RibbonPage2)
        Me.RibbonControl.Pages.Add(Me.RibbonPage3)
        Me.RibbonControl.Pages.Add(Me.RibbonPage4)
        Me.RibbonControl.Pages.Add(Me.RibbonPage5)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage2.Groups.Add(Me.RibbonPageGroup5)
        Me.RibbonPage3.Groups.Add(Me.RibbonPageGroup4)
        Me.RibbonPage4.Groups.Add(Me.RibbonPageGroup6)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup7)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup8)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup10)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup12)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup13)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup14)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup15)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPage2.Text = "RibbonPage2"
        Me.RibbonPage3.Text = "RibbonPage3"
        Me.RibbonPage4.Text = "RibbonPage4"
        Me.RibbonPage5.Text = "RibbonPage5"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem12)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem13)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem14)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem15)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem16)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem17)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem18)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem19)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem20)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem21)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem22)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem23)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem24)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem25)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem26)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem27)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem28)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem29)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem30)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem31)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem33)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem34)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem35)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem36)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem37)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem38)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem39)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem41)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem42)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem43)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem44)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem46)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem47)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem48)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem11)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem49)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem51)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem50)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem32)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem52)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem53)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem54)
        Me.Bar2.ItemLinks.Add(Me.BarSubItem1)
        Me.Bar2.ItemLinks.Add(Me.BarSubItem2)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem55)
        Me.Bar4.ItemLinks.Add(Me.BarButtonItem56)
        Me.Bar4.ItemLinks.Add(Me.BarButtonItem57)
        Me.Bar4.ItemLinks.Add(Me.BarButtonItem58)
        Me.Bar4.ItemLinks.Add(Me.BarButtonItem40)
        Me.Bar4.ItemLinks.Add(Me.BarSubItem3)
        Me.Bar4.ItemLinks.Add(Me.BarButtonItem59)
        Me.Bar4.ItemLinks.Add(Me.BarButtonItem45)
        Me.Bar4.ItemLinks.Add(Me.BarButtonItem60)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        Me.RibbonPageGroup6.Text = "RibbonPageGroup6"
        Me.RibbonPageGroup7.Text = "RibbonPageGroup7"
        Me.RibbonPageGroup8.Text = "RibbonPageGroup8"
        Me.RibbonPageGroup10.Text = "RibbonPageGroup10"
        Me.RibbonPageGroup12.Text = "RibbonPageGroup12"
        Me.RibbonPageGroup13.Text = "RibbonPageGroup13"
        Me.RibbonPageGroup14.Text = "RibbonPageGroup14"
        Me.RibbonPageGroup15.Text = "RibbonPageGroup15"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        Me.BarButtonItem14.Caption = "BarButtonItem14"
        Me.BarButtonItem15.Caption = "BarButtonItem15"
        Me.BarButtonItem16.Caption = "BarButtonItem16"
        Me.BarButtonItem17.Caption = "BarButtonItem17"
        Me.BarButtonItem18.Caption = "BarButtonItem18"
        Me.BarButtonItem19.Caption = "BarButtonItem19"
        Me.BarButtonItem20.Caption = "BarButtonItem20"
        Me.BarButtonItem21.Caption = "BarButtonItem21"
        Me.BarButtonItem22.Caption = "BarButtonItem22"
        Me.BarButtonItem23.Caption = "BarButtonItem23"
        Me.BarButtonItem24.Caption = "BarButtonItem24"
        Me.BarButtonItem25.Caption = "BarButtonItem25"
        Me.BarButtonItem26.Caption = "BarButtonItem26"
        Me.BarButtonItem27.Caption = "BarButtonItem27"
        Me.BarButtonItem28.Caption = "BarButtonItem28"
        Me.BarButtonItem29.Caption = "BarButtonItem29"
        Me.BarButtonItem30.Caption = "BarButtonItem30"
        Me.BarButtonItem31.Caption = "BarButtonItem31"
        Me.BarButtonItem33.Caption = "BarButtonItem33"
        Me.BarButtonItem34.Caption = "BarButtonItem34"
        Me.BarButtonItem35.Caption = "BarButtonItem35"
        Me.BarButtonItem36.Caption = "BarButtonItem36"
        Me.BarButtonItem37.Caption = "BarButtonItem37"
        Me.BarButtonItem38.Caption = "BarButtonItem38"
        Me.BarButtonItem39.Caption = "BarButtonItem39"
        Me.BarButtonItem41.Caption = "BarButtonItem41"
        Me.BarButtonItem42.Caption = "BarButtonItem42"
        Me.BarButtonItem43.Caption = "BarButtonItem43"
        Me.BarButtonItem44.Caption = "BarButtonItem44"
        Me.BarButtonItem46.Caption = "BarButtonItem46"
        Me.BarButtonItem47.Caption = "BarButtonItem47"
        Me.BarButtonItem48.Caption = "BarButtonItem48"
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        Me.BarButtonItem49.Caption = "BarButtonItem49"
        Me.BarButtonItem51.Caption = "BarButtonItem51"
        Me.BarButtonItem50.Caption = "BarButtonItem50"
        Me.BarButtonItem32.Caption = "BarButtonItem32"
        Me.BarButtonItem52.Caption = "BarButtonItem52"
        Me.BarButtonItem53.Caption = "BarButtonItem53"
        Me.BarButtonItem54.Caption = "BarButtonItem54"
        Me.BarSubItem1.Caption = "BarSubItem1"
        Me.BarSubItem2.Caption = "BarSubItem2"
        Me.Status.Caption = "Status"
        Me.BarButtonItem55.Caption = "BarButtonItem55"
        Me.BarButtonItem56.Caption = "BarButtonItem56"
        Me.BarButtonItem57.Caption = "BarButtonItem57"
        Me.BarButtonItem58.Caption = "BarButtonItem58"
        Me.BarButtonItem40.Caption = "BarButtonItem40"
        Me.BarSubItem3.Caption = "BarSubItem3"
        Me.BarButtonItem59.Caption = "BarButtonItem59"
        Me.BarButtonItem45.Caption = "BarButtonItem45"
        Me.BarButtonItem60.Caption = "BarButtonItem60"
        Me.RibbonStatusBar.ItemLinks.Add(Me.Status)
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.Add(Me.Bar1)
        Me.BarManager1.Bars.Add(Me.Bar2)
        Me.BarManager1.Bars.Add(Me.Bar3)
        Me.BarManager1.Bars.Add(Me.Bar4)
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
        Me.StandaloneBarDockControl4.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl4)
        Me.USUARIOSBindingSource.DataMember = "USUARIOS"
        Me.USUARIOSBindingSource.DataSource = Me.SYSAVIA
        Me.PERMISOSBindingSource.DataMember = "PERMISOS"
        Me.PERMISOSBindingSource.DataSource = Me.SYSAVIA
        Me.USUARIOSPERMISOSBindingSource.DataMember = "USUARIOS_PERMISOS"
        Me.USUARIOSPERMISOSBindingSource.DataSource = Me.SYSAVIA
        Me.USUARIOSFILTROSBindingSource.DataMember = "USUARIOS_FILTROS"
        Me.USUARIOSFILTROSBindingSource.DataSource = Me.SYSAVIA
        Me.TiposMovimientoBindingSource.DataMember = "TiposMovimiento"
        Me.TiposMovimientoBindingSource.DataSource = Me.SYSAVIA
        Me.USUARIOSCONFIGURACIONESBindingSource.DataMember = "USUARIOS_CONFIGURACIONES"
        Me.USUARIOSCONFIGURACIONESBindingSource.DataSource = Me.SYSAVIA
        Me.TiposProductosBindingSource.DataMember = "TiposProductos"
        Me.TiposProductosBindingSource.DataSource = Me.SYSAVIA1
        Me.CUENTAS1BindingSource.DataMember = "CUENTAS1"
        Me.CUENTAS1BindingSource.DataSource = Me.SYSAVIA
        Me.RRHHJornadasBindingSource.DataMember = "RRHH_Jornadas"
        Me.RRHHJornadasBindingSource.DataSource = Me.SYSAVIA
        Me.PolizasAutomaticasBindingSource.DataMember = "_PolizasAutomaticas"
        Me.PolizasAutomaticasBindingSource.DataSource = Me.SYSAVIA
        Me.UsuariosInactivosBinding.DataSource = Me.SYSAVIA1
        Me.RRHHEMPLEADOSBindingSource.DataSource = Me.SYSAVIA_RRHH
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.USUARIOSBindingSource
        Me.GridControl1.MainView = Me.AdvBandedGridView1
        Me.GridControl1.ViewCollection.Add(Me.AdvBandedGridView1)
        Me.AdvBandedGridView1.GridControl = Me.GridControl1
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.PERMISOSBindingSource
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.ViewCollection.Add(Me.GridView3)
        Me.GridView3.GridControl = Me.GridControl3
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.USUARIOSPERMISOSBindingSource
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.Add(Me.GridView2)
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemComboBox1)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemComboBox2)
        '
        'GridControl4
        '
        Me.GridControl4.DataSource = Me.USUARIOSFILTROSBindingSource
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.ViewCollection.Add(Me.GridView4)
        Me.GridView4.GridControl = Me.GridControl4
        '
        'GridControl7
        '
        Me.GridControl7.DataSource = Me.USUARIOSCONFIGURACIONESBindingSource
        Me.GridControl7.MainView = Me.GridView6
        Me.GridControl7.ViewCollection.Add(Me.GridView6)
        Me.GridView6.GridControl = Me.GridControl7
        Me.GridControl7.RepositoryItems.Add(Me.RepositoryItemComboBox4)
        Me.GridControl7.RepositoryItems.Add(Me.RepositoryItemLookUpEdit1)
        Me.GridControl7.RepositoryItems.Add(Me.RepositoryItemTextEdit1)
        Me.GridControl7.RepositoryItems.Add(Me.RepositoryItemComboBox5)
        Me.GridControl7.RepositoryItems.Add(Me.RepositoryItemImageComboBox1)
        Me.GridControl7.RepositoryItems.Add(Me.TokenGato)
        Me.GridControl7.RepositoryItems.Add(Me.RepositoryItemComboBox7)
        Me.GridControl7.RepositoryItems.Add(Me.TokenComa)
        '
        'GridControl5
        '
        Me.GridControl5.DataSource = Me.RRHHEMPLEADOSBindingSource
        Me.GridControl5.MainView = Me.AdvBandedGridView2
        Me.GridControl5.ViewCollection.Add(Me.AdvBandedGridView2)
        Me.AdvBandedGridView2.GridControl = Me.GridControl5
        Me.GridControl5.RepositoryItems.Add(Me.RepositoryItemComboBox3)
        '
        'GridControl6
        '
        Me.GridControl6.RepositoryItems.Add(Me.RepositoryItemLookUpEdit2)
        Me.AdvBandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDUser, Me.colNombreCompleto, Me.colRoles, Me.colemail, Me.colPass, Me.colDepartamento, Me.colAccess, Me.colBlocked, Me.colRazonBlocked, Me.colBlockedHasta, Me.colValidoHasta, Me.colTipo})
        Me.colIDUser.FieldName = "IDUser"
        Me.colIDUser.Visible = True
        Me.colNombreCompleto.FieldName = "NombreCompleto"
        Me.colNombreCompleto.Visible = True
        Me.colRoles.FieldName = "Roles"
        Me.colRoles.Visible = True
        Me.colemail.FieldName = "email"
        Me.colemail.Visible = True
        Me.colPass.FieldName = "Pass"
        Me.colPass.Visible = True
        Me.colDepartamento.FieldName = "Departamento"
        Me.colDepartamento.Visible = True
        Me.colAccess.FieldName = "Access"
        Me.colAccess.Visible = True
        Me.colBlocked.FieldName = "Blocked"
        Me.colBlocked.Visible = True
        Me.colRazonBlocked.FieldName = "RazonBlocked"
        Me.colRazonBlocked.Visible = True
        Me.colBlockedHasta.FieldName = "BlockedHasta"
        Me.colBlockedHasta.Visible = True
        Me.colValidoHasta.FieldName = "ValidoHasta"
        Me.colValidoHasta.Visible = True
        Me.colTipo.FieldName = "Tipo"
        Me.colTipo.Visible = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDPermiso, Me.colAccion, Me.colTipoMovimiento, Me.colIDPermiso1, Me.colIDUser1, Me.colObservaciones, Me.colFecha, Me.colIDUserGranter})
        Me.colIDPermiso.FieldName = "IDPermiso"
        Me.colIDPermiso.Visible = True
        Me.colAccion.FieldName = "Accion"
        Me.colAccion.Visible = True
        Me.colTipoMovimiento.FieldName = "TipoMovimiento"
        Me.colTipoMovimiento.Visible = True
        Me.colIDPermiso1.FieldName = "IDPermiso"
        Me.colIDPermiso1.Visible = True
        Me.colIDUser1.FieldName = "IDUser"
        Me.colIDUser1.Visible = True
        Me.colObservaciones.FieldName = "Observaciones"
        Me.colObservaciones.Visible = True
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Visible = True
        Me.colIDUserGranter.FieldName = "IDUserGranter"
        Me.colIDUserGranter.Visible = True
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDUser3, Me.colIDConfiguracion, Me.colValor1, Me.colBValor1, Me.colNValor1, Me.colAccess1, Me.colDescripcion})
        Me.colIDUser3.FieldName = "IDUser"
        Me.colIDUser3.Visible = True
        Me.colIDConfiguracion.FieldName = "IDConfiguracion"
        Me.colIDConfiguracion.Visible = True
        Me.colValor1.FieldName = "Valor1"
        Me.colValor1.Visible = True
        Me.colBValor1.FieldName = "BValor1"
        Me.colBValor1.Visible = True
        Me.colNValor1.FieldName = "NValor1"
        Me.colNValor1.Visible = True
        Me.colAccess1.FieldName = "Access"
        Me.colAccess1.Visible = True
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Visible = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTipoMovimiento1, Me.colNombreMovimiento, Me.colGrupo1, Me.colIndexIcon, Me.colNombreCorto, Me.colCampo1, Me.colFuncionSys1, Me.colFuncionSys2, Me.colSigno, Me.colMostrarEnModulo, Me.colNombreCorto2, Me.colNoMostrarEnListados, Me.colNombreImpresion, Me.colNombreImpresion2, Me.colInactivo, Me.colTipoCatPresupuesto, Me.colAllowedRelatedDoc, Me.colValor11, Me.colPVDejarComoCuentaCobrar, Me.colRequiereDetalleArea, Me.colRequiereDetalleActivos, Me.colRequiereDetalleObra, Me.colRequiereDetallePartidaP, Me.colRequiereAutorizacion, Me.colRequiereValidacion, Me.colNotificarAutorizarUsuarios, Me.colNotificarCrearUsuarios, Me.colProductosBindingFilter, Me.colClientesBindingFilter, Me.colValor2, Me.colValor3, Me.colNValor12, Me.colNValor21, Me.colNValor3, Me.colAplicarUnaVez})
        Me.colTipoMovimiento1.FieldName = "TipoMovimiento"
        Me.colTipoMovimiento1.Visible = True
        Me.colNombreMovimiento.FieldName = "NombreMovimiento"
        Me.colNombreMovimiento.Visible = True
        Me.colGrupo1.FieldName = "Grupo1"
        Me.colGrupo1.Visible = True
        Me.colIndexIcon.FieldName = "IndexIcon"
        Me.colIndexIcon.Visible = True
        Me.colNombreCorto.FieldName = "NombreCorto"
        Me.colNombreCorto.Visible = True
        Me.colCampo1.FieldName = "Campo1"
        Me.colCampo1.Visible = True
        Me.colFuncionSys1.FieldName = "FuncionSys1"
        Me.colFuncionSys1.Visible = True
        Me.colFuncionSys2.FieldName = "FuncionSys2"
        Me.colFuncionSys2.Visible = True
        Me.colSigno.FieldName = "Signo"
        Me.colSigno.Visible = True
        Me.colMostrarEnModulo.FieldName = "MostrarEnModulo"
        Me.colMostrarEnModulo.Visible = True
        Me.colNombreCorto2.FieldName = "NombreCorto"
        Me.colNombreCorto2.Visible = True
        Me.colNoMostrarEnListados.FieldName = "NoMostrarEnListados"
        Me.colNoMostrarEnListados.Visible = True
        Me.colNombreImpresion.FieldName = "NombreImpresion"
        Me.colNombreImpresion.Visible = True
        Me.colNombreImpresion2.FieldName = "NombreImpresion"
        Me.colNombreImpresion2.Visible = True
        Me.colInactivo.FieldName = "Inactivo"
        Me.colInactivo.Visible = True
        Me.colTipoCatPresupuesto.FieldName = "TipoCatPresupuesto"
        Me.colTipoCatPresupuesto.Visible = True
        Me.colAllowedRelatedDoc.FieldName = "AllowedRelatedDoc"
        Me.colAllowedRelatedDoc.Visible = True
        Me.colValor11.FieldName = "Valor11"
        Me.colValor11.Visible = True
        Me.colPVDejarComoCuentaCobrar.FieldName = "PVDejarComoCuentaCobrar"
        Me.colPVDejarComoCuentaCobrar.Visible = True
        Me.colRequiereDetalleArea.FieldName = "RequiereDetalleArea"
        Me.colRequiereDetalleArea.Visible = True
        Me.colRequiereDetalleActivos.FieldName = "RequiereDetalleActivos"
        Me.colRequiereDetalleActivos.Visible = True
        Me.colRequiereDetalleObra.FieldName = "RequiereDetalleObra"
        Me.colRequiereDetalleObra.Visible = True
        Me.colRequiereDetallePartidaP.FieldName = "RequiereDetallePartidaP"
        Me.colRequiereDetallePartidaP.Visible = True
        Me.colRequiereAutorizacion.FieldName = "RequiereAutorizacion"
        Me.colRequiereAutorizacion.Visible = True
        Me.colRequiereValidacion.FieldName = "RequiereValidacion"
        Me.colRequiereValidacion.Visible = True
        Me.colNotificarAutorizarUsuarios.FieldName = "NotificarAutorizarUsuarios"
        Me.colNotificarAutorizarUsuarios.Visible = True
        Me.colNotificarCrearUsuarios.FieldName = "NotificarCrearUsuarios"
        Me.colNotificarCrearUsuarios.Visible = True
        Me.colProductosBindingFilter.FieldName = "ProductosBindingFilter"
        Me.colProductosBindingFilter.Visible = True
        Me.colClientesBindingFilter.FieldName = "ClientesBindingFilter"
        Me.colClientesBindingFilter.Visible = True
        Me.colValor2.FieldName = "Valor2"
        Me.colValor2.Visible = True
        Me.colValor3.FieldName = "Valor3"
        Me.colValor3.Visible = True
        Me.colNValor12.FieldName = "NValor12"
        Me.colNValor12.Visible = True
        Me.colNValor21.FieldName = "NValor21"
        Me.colNValor21.Visible = True
        Me.colNValor3.FieldName = "NValor3"
        Me.colNValor3.Visible = True
        Me.colAplicarUnaVez.FieldName = "AplicarUnaVez"
        Me.colAplicarUnaVez.Visible = True
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDFiltro, Me.colIDUser2, Me.colFiltro, Me.colID})
        Me.colIDFiltro.FieldName = "IDFiltro"
        Me.colIDFiltro.Visible = True
        Me.colIDUser2.FieldName = "IDUser"
        Me.colIDUser2.Visible = True
        Me.colFiltro.FieldName = "Filtro"
        Me.colFiltro.Visible = True
        Me.colID.FieldName = "ID"
        Me.colID.Visible = True
        Me.AdvBandedGridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.BandedGridColumn1, Me.BandedGridColumn2, Me.BandedGridColumn3, Me.BandedGridColumn4, Me.BandedGridColumn5, Me.BandedGridColumn6, Me.BandedGridColumn7, Me.BandedGridColumn8, Me.BandedGridColumn9, Me.BandedGridColumn10, Me.BandedGridColumn11, Me.BandedGridColumn12, Me.colIDEmpleado})
        Me.BandedGridColumn1.Caption = "BandedGridColumn1"
        Me.BandedGridColumn1.Visible = True
        Me.BandedGridColumn2.Caption = "BandedGridColumn2"
        Me.BandedGridColumn2.Visible = True
        Me.BandedGridColumn3.Caption = "BandedGridColumn3"
        Me.BandedGridColumn3.Visible = True
        Me.BandedGridColumn4.Caption = "BandedGridColumn4"
        Me.BandedGridColumn4.Visible = True
        Me.BandedGridColumn5.Caption = "BandedGridColumn5"
        Me.BandedGridColumn5.Visible = True
        Me.BandedGridColumn6.Caption = "BandedGridColumn6"
        Me.BandedGridColumn6.Visible = True
        Me.BandedGridColumn7.Caption = "BandedGridColumn7"
        Me.BandedGridColumn7.Visible = True
        Me.BandedGridColumn8.Caption = "BandedGridColumn8"
        Me.BandedGridColumn8.Visible = True
        Me.BandedGridColumn9.Caption = "BandedGridColumn9"
        Me.BandedGridColumn9.Visible = True
        Me.BandedGridColumn10.Caption = "BandedGridColumn10"
        Me.BandedGridColumn10.Visible = True
        Me.BandedGridColumn11.Caption = "BandedGridColumn11"
        Me.BandedGridColumn11.Visible = True
        Me.BandedGridColumn12.Caption = "BandedGridColumn12"
        Me.BandedGridColumn12.Visible = True
        Me.colIDEmpleado.FieldName = "IDEmpleado"
        Me.colIDEmpleado.Visible = True
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl5.Height = 200
        Me.panelContainer1.Text = "panelContainer1"
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel1.Width = 100
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel2.Width = 100
        Me.DockPanel2.Text = "DockPanel2"
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel4.Width = 100
        Me.DockPanel4.Text = "DockPanel4"
        Me.DockPanel4_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel3.Width = 100
        Me.DockPanel3.Text = "DockPanel3"
        Me.DockPanel3_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StandaloneBarDockControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.DockPanel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel5.Width = 100
        Me.DockPanel5.Text = "DockPanel5"
        Me.DockPanel5_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelContainer3.Text = "panelContainer3"
        Me.DockPanel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel6.Width = 100
        Me.DockPanel6.Text = "DockPanel6"
        Me.DockPanel6_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PermisosDock.Dock = System.Windows.Forms.DockStyle.Left
        Me.PermisosDock.Width = 100
        Me.PermisosDock.Text = "PermisosDock"
        Me.DockPanel7_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelContainer2.Text = "panelContainer2"
        Me.StandaloneBarDockControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel4.Controls.Add(Me.DockPanel4_Container)
        Me.DockPanel3.Controls.Add(Me.DockPanel3_Container)
        Me.DockPanel3_Container.Controls.Add(Me.StandaloneBarDockControl3)
        Me.DockPanel5.Controls.Add(Me.DockPanel5_Container)
        Me.DockPanel6.Controls.Add(Me.DockPanel6_Container)
        Me.DockPanel6_Container.Controls.Add(Me.GridControl6)
        Me.PermisosDock.Controls.Add(Me.DockPanel7_Container)
        Me.DockPanel7_Container.Controls.Add(Me.StandaloneBarDockControl4)
        Me.DockPanel1_Container.Controls.Add(Me.GridControl3)
        Me.DockPanel2_Container.Controls.Add(Me.GridControl2)
        Me.DockPanel4_Container.Controls.Add(Me.GridControl4)
        Me.DockPanel5_Container.Controls.Add(Me.GridControl7)
        '
        'AdministrationForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.StandaloneBarDockControl1)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.StandaloneBarDockControl2)
        Me.Controls.Add(Me.GridControl5)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.DockPanel4)
        Me.Controls.Add(Me.DockPanel3)
        Me.Controls.Add(Me.DockPanel5)
        Me.Controls.Add(Me.DockPanel6)
        Me.Controls.Add(Me.PermisosDock)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "AdministrationForm"
        Me.Text = "AdministrationForm"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SYSAVIA As ElraDor.SYSAVIA_Administracion
    Friend WithEvents USUARIOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AdvBandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colIDUser As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreCompleto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRoles As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colemail As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents PERMISOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDPermiso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colTipoMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents USUARIOSPERMISOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDPermiso1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDUser1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colObservaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDUserGranter As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPass As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents USUARIOSFILTROSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents TiposMovimientoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl7 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView6 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents USUARIOSCONFIGURACIONESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDUser3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDConfiguracion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SYSAVIA1 As ElraDor.MbDataSet
    Friend WithEvents TiposProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colDepartamento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAccess As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAccess1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colBlocked As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRazonBlocked As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBlockedHasta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValidoHasta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem27 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage5 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem28 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem29 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem30 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colTipo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem31 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem33 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem34 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem35 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem36 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem37 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CUENTAS1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RRHHJornadasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem38 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PolizasAutomaticasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem39 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem41 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem42 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem43 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemComboBox4 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents BarButtonItem44 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem46 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem47 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BarButtonItem48 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup14 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem49 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarButtonItem51 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem50 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarButtonItem32 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemComboBox5 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents BarButtonItem52 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem53 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup15 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem54 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents colTipoMovimiento1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreMovimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colGrupo1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIndexIcon As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreCorto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFuncionSys1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFuncionSys2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSigno As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMostrarEnModulo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents TokenGato As DevExpress.XtraEditors.Repository.RepositoryItemTokenEdit
    Friend WithEvents colNombreCorto2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemComboBox7 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colNoMostrarEnListados As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreImpresion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreImpresion2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colInactivo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoCatPresupuesto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAllowedRelatedDoc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPVDejarComoCuentaCobrar As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRequiereDetalleArea As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRequiereDetalleActivos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRequiereDetalleObra As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRequiereDetallePartidaP As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRequiereAutorizacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRequiereValidacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNotificarAutorizarUsuarios As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents TokenComa As DevExpress.XtraEditors.Repository.RepositoryItemTokenEdit
    Friend WithEvents colNotificarCrearUsuarios As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colProductosBindingFilter As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colClientesBindingFilter As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor21 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents colAplicarUnaVez As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand9 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand8 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem55 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDFiltro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox3 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colIDUser2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFiltro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel4 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents StandaloneBarDockControl3 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents DockPanel5 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel5_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents panelContainer3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel6 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel6_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl6 As DevExpress.XtraGrid.GridControl
    Friend WithEvents AdvBandedGridView2 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents GridBand10 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents UsuariosInactivosBinding As System.Windows.Forms.BindingSource
    Friend WithEvents PermisosDock As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel7_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents panelContainer2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents Bar4 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem56 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl4 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarButtonItem57 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem58 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem40 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem3 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem59 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand12 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDEmpleado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents gridBand11 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents SYSAVIA_RRHH As ElraDor.EmployeesDataSet
    Friend WithEvents RRHHEMPLEADOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem45 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem60 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
