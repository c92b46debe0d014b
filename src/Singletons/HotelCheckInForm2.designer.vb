Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HotelCheckInForm2
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.DesdeEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.HastaEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.CargaDS = New System.ComponentModel.BackgroundWorker()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.SchedulerStorage1 = New DevExpress.XtraScheduler.SchedulerStorage()
        Me.DS_HOTEL = New ElraDor.DS_HOTEL()
        Me.HOTCheckInInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colIDCheckIn = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHabitaciones = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAdultos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNiños = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBebes = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFolioFisico = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDReservacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRequiereCuna = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRequiereCamaExtra = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRequiereAsistenciaEspecial = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRazonHospedaje = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPais = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaCheckIn = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaCheckOut = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHuespedes = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colObservaciones1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colFechaCheckInReal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaCheckOutReal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.colCargos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPagos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSaldo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridViewDetalleHabitaciones = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand13 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIDRoom = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumero = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHospedaje = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAlimentos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colOtrosCargos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colVoucherAbiertoMonto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSaldoGarantia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNoches = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RoomsCronogramaBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn23 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn24 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn25 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn26 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand15 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn55 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn56 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn65 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand16 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn27 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand17 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn61 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn60 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn62 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn59 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn58 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn57 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand18 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn63 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn64 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn28 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn32 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn33 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn34 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn35 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn37 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn38 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn39 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn40 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn41 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn42 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn43 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn44 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn45 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn46 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn47 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn49 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn50 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn51 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn52 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn53 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn30 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn31 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn29 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn36 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand9 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand19 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn66 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn67 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn76 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand20 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn54 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn48 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand21 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn72 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn71 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn73 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn70 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn69 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn68 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand22 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn74 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn75 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.SchedulerControl1 = New DevExpress.XtraScheduler.SchedulerControl()
        Me.ResourcesTree1 = New DevExpress.XtraScheduler.UI.ResourcesTree()
        Me.colNumero2 = New DevExpress.XtraScheduler.Native.ResourceTreeColumn()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.UsuarioLbl = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.HOTRoomsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.colEstadoHabitacion = New DevExpress.XtraScheduler.Native.ResourceTreeColumn()
        Me.colTipoHabitacion = New DevExpress.XtraScheduler.Native.ResourceTreeColumn()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem3 = New DevExpress.XtraBars.BarStaticItem()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colPiso = New DevExpress.XtraScheduler.Native.ResourceTreeColumn()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.colFolioReservacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.colNombreMovimiento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colGrupo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAuditoriaPolizasFecha = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAuditoriaPolizasUsuario = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAuditoriaTarifasFecha = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAuditoriaTarifasUsuario = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCheckInHechoPor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCheckOutHechoPor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRequiereDesayuno = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRequiereTransporte = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoMovimiento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTelefono = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RegistrosVisiblesEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.colNombreAgencia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombrePlan = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand11 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand10 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand12 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand24 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand14 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand23 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colFacturas = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RibbonGalleryBarItem1 = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem3, Me.DesdeEdit, Me.HastaEdit, Me.Status, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem21, Me.BarEditItem1, Me.BarButtonItem1, Me.UsuarioLbl, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarStaticItem1, Me.BarStaticItem2, Me.BarStaticItem3, Me.BarButtonItem8, Me.BarEditItem2, Me.BarButtonItem19, Me.BarButtonItem20, Me.RegistrosVisiblesEdit, Me.RibbonGalleryBarItem1, Me.BarButtonItem24, Me.BarButtonItem2})
        Me.RibbonControl.Pages.Add(Me.RibbonPage2)
        Me.RibbonControl.Pages.Add(Me.RibbonPage3)
        Me.RibbonControl.Pages.Add(Me.RibbonPage4)
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.Pages.Add(Me.RibbonPage5)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage2.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage3.Groups.Add(Me.RibbonPageGroup6)
        Me.RibbonPage3.Groups.Add(Me.RibbonPageGroup7)
        Me.RibbonPage3.Groups.Add(Me.RibbonPageGroup8)
        Me.RibbonPage4.Groups.Add(Me.RibbonPageGroup9)
        Me.RibbonPage4.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage4.Groups.Add(Me.RibbonPageGroup4)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup10)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup11)
        Me.RibbonPage2.Text = "RibbonPage2"
        Me.RibbonPage3.Text = "RibbonPage3"
        Me.RibbonPage4.Text = "RibbonPage4"
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPage5.Text = "RibbonPage5"
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.DesdeEdit)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.HastaEdit)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem12)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem13)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem14)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem15)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem16)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem17)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem21)
        Me.Bar1.ItemLinks.Add(Me.BarEditItem1)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem1)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem5)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem6)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem7)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem8)
        Me.Bar2.ItemLinks.Add(Me.BarEditItem2)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem19)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem20)
        Me.Bar2.ItemLinks.Add(Me.RegistrosVisiblesEdit)
        Me.Bar2.ItemLinks.Add(Me.RibbonGalleryBarItem1)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem24)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.RibbonPageGroup6.Text = "RibbonPageGroup6"
        Me.RibbonPageGroup7.Text = "RibbonPageGroup7"
        Me.RibbonPageGroup8.Text = "RibbonPageGroup8"
        Me.RibbonPageGroup9.Text = "RibbonPageGroup9"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        Me.RibbonPageGroup10.Text = "RibbonPageGroup10"
        Me.RibbonPageGroup11.Text = "RibbonPageGroup11"
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.DesdeEdit.Caption = "DesdeEdit"
        Me.DesdeEdit.Edit = Me.RepositoryItemDateEdit1
        Me.HastaEdit.Caption = "HastaEdit"
        Me.HastaEdit.Edit = Me.RepositoryItemDateEdit2
        Me.Status.Caption = "Status"
        Me.Status.Edit = Me.RepositoryItemProgressBar1
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        Me.BarButtonItem14.Caption = "BarButtonItem14"
        Me.BarButtonItem15.Caption = "BarButtonItem15"
        Me.BarButtonItem16.Caption = "BarButtonItem16"
        Me.BarButtonItem17.Caption = "BarButtonItem17"
        Me.BarButtonItem21.Caption = "BarButtonItem21"
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemButtonEdit1
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.UsuarioLbl.Caption = "UsuarioLbl"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarStaticItem1.Caption = "BarStaticItem1"
        Me.BarStaticItem2.Caption = "BarStaticItem2"
        Me.BarStaticItem3.Caption = "BarStaticItem3"
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.BarEditItem2.Caption = "BarEditItem2"
        Me.BarEditItem2.Edit = Me.RepositoryItemLookUpEdit1
        Me.BarButtonItem19.Caption = "BarButtonItem19"
        Me.BarButtonItem20.Caption = "BarButtonItem20"
        Me.RegistrosVisiblesEdit.Caption = "RegistrosVisiblesEdit"
        Me.RegistrosVisiblesEdit.Edit = Me.RepositoryItemSpinEdit1
        Me.RibbonGalleryBarItem1.Caption = "RibbonGalleryBarItem1"
        Me.BarButtonItem24.Caption = "BarButtonItem24"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.RibbonStatusBar.ItemLinks.Add(Me.Status)
        Me.RibbonStatusBar.ItemLinks.Add(Me.UsuarioLbl)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem1)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem2)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem3)
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.Add(Me.Bar1)
        Me.BarManager1.Bars.Add(Me.Bar2)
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
        Me.HOTCheckInInfoBindingSource.DataMember = "HOT_CheckInInfo"
        Me.HOTCheckInInfoBindingSource.DataSource = Me.DS_HOTEL
        Me.RoomsCronogramaBinding.DataSource = Me.DS_HOTEL
        Me.HOTRoomsBindingSource.DataMember = "HOT_Rooms"
        Me.HOTRoomsBindingSource.DataSource = Me.DS_HOTEL
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.HOTRoomsBindingSource
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.Add(Me.GridView2)
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemDateEdit1)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemDateEdit2)
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.HOTCheckInInfoBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        '
        'GridControl3
        '
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.ViewCollection.Add(Me.GridView3)
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridControl3.RepositoryItems.Add(Me.RepositoryItemButtonEdit1)
        Me.GridControl3.RepositoryItems.Add(Me.RepositoryItemMemoEdit1)
        Me.GridControl3.RepositoryItems.Add(Me.RepositoryItemLookUpEdit1)
        Me.GridControl3.RepositoryItems.Add(Me.RepositoryItemSpinEdit1)
        Me.RibbonControl.RepositoryItems.Add(Me.RepositoryItemProgressBar1)
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDCheckIn, Me.colHabitaciones, Me.colAdultos, Me.colNiños, Me.colBebes, Me.colFolioFisico, Me.colIDReservacion, Me.colRequiereCuna, Me.colRequiereCamaExtra, Me.colRequiereAsistenciaEspecial, Me.colRazonHospedaje, Me.colPais, Me.colFechaCheckIn, Me.colFechaCheckOut, Me.colHuespedes, Me.colObservaciones1})
        Me.colIDCheckIn.FieldName = "IDCheckIn"
        Me.colIDCheckIn.Visible = True
        Me.colHabitaciones.FieldName = "Habitaciones"
        Me.colHabitaciones.Visible = True
        Me.colAdultos.FieldName = "Adultos"
        Me.colAdultos.Visible = True
        Me.colNiños.FieldName = "Niños"
        Me.colNiños.Visible = True
        Me.colBebes.FieldName = "Bebes"
        Me.colBebes.Visible = True
        Me.colFolioFisico.FieldName = "FolioFisico"
        Me.colFolioFisico.Visible = True
        Me.colIDReservacion.FieldName = "IDReservacion"
        Me.colIDReservacion.Visible = True
        Me.colRequiereCuna.FieldName = "RequiereCuna"
        Me.colRequiereCuna.Visible = True
        Me.colRequiereCamaExtra.FieldName = "RequiereCamaExtra"
        Me.colRequiereCamaExtra.Visible = True
        Me.colRequiereAsistenciaEspecial.FieldName = "RequiereAsistenciaEspecial"
        Me.colRequiereAsistenciaEspecial.Visible = True
        Me.colRazonHospedaje.FieldName = "RazonHospedaje"
        Me.colRazonHospedaje.Visible = True
        Me.colPais.FieldName = "Pais"
        Me.colPais.Visible = True
        Me.colFechaCheckIn.FieldName = "FechaCheckIn"
        Me.colFechaCheckIn.Visible = True
        Me.colFechaCheckOut.FieldName = "FechaCheckOut"
        Me.colFechaCheckOut.Visible = True
        Me.colHuespedes.FieldName = "Huespedes"
        Me.colHuespedes.Visible = True
        Me.colObservaciones1.FieldName = "Observaciones1"
        Me.colObservaciones1.Visible = True
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFechaCheckInReal, Me.colFechaCheckOutReal, Me.colCargos, Me.colPagos, Me.colSaldo})
        Me.colFechaCheckInReal.FieldName = "FechaCheckInReal"
        Me.colFechaCheckInReal.Visible = True
        Me.colFechaCheckOutReal.FieldName = "FechaCheckOutReal"
        Me.colFechaCheckOutReal.Visible = True
        Me.colCargos.FieldName = "Cargos"
        Me.colCargos.Visible = True
        Me.colPagos.FieldName = "Pagos"
        Me.colPagos.Visible = True
        Me.colSaldo.FieldName = "Saldo"
        Me.colSaldo.Visible = True
        Me.GridViewDetalleHabitaciones.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDRoom, Me.colNumero, Me.colHospedaje, Me.colAlimentos, Me.colOtrosCargos, Me.colVoucherAbiertoMonto, Me.colSaldoGarantia, Me.colNoches, Me.BandedGridColumn1, Me.BandedGridColumn5, Me.BandedGridColumn6, Me.BandedGridColumn7, Me.BandedGridColumn8, Me.BandedGridColumn10, Me.BandedGridColumn11, Me.BandedGridColumn12, Me.BandedGridColumn13, Me.BandedGridColumn14, Me.BandedGridColumn15, Me.BandedGridColumn16, Me.BandedGridColumn17, Me.BandedGridColumn18, Me.BandedGridColumn19, Me.BandedGridColumn20, Me.BandedGridColumn22, Me.BandedGridColumn23, Me.BandedGridColumn24, Me.BandedGridColumn25, Me.BandedGridColumn26, Me.BandedGridColumn3, Me.BandedGridColumn4, Me.BandedGridColumn2, Me.BandedGridColumn9, Me.BandedGridColumn55, Me.BandedGridColumn56, Me.BandedGridColumn65, Me.BandedGridColumn27, Me.BandedGridColumn21, Me.BandedGridColumn61, Me.BandedGridColumn60, Me.BandedGridColumn62, Me.BandedGridColumn59, Me.BandedGridColumn58, Me.BandedGridColumn57, Me.BandedGridColumn63, Me.BandedGridColumn64, Me.BandedGridColumn28, Me.BandedGridColumn32, Me.BandedGridColumn33, Me.BandedGridColumn34, Me.BandedGridColumn35, Me.BandedGridColumn37, Me.BandedGridColumn38, Me.BandedGridColumn39, Me.BandedGridColumn40, Me.BandedGridColumn41, Me.BandedGridColumn42, Me.BandedGridColumn43, Me.BandedGridColumn44, Me.BandedGridColumn45, Me.BandedGridColumn46, Me.BandedGridColumn47, Me.BandedGridColumn49, Me.BandedGridColumn50, Me.BandedGridColumn51, Me.BandedGridColumn52, Me.BandedGridColumn53, Me.BandedGridColumn30, Me.BandedGridColumn31, Me.BandedGridColumn29, Me.BandedGridColumn36, Me.BandedGridColumn66, Me.BandedGridColumn67, Me.BandedGridColumn76, Me.BandedGridColumn54, Me.BandedGridColumn48, Me.BandedGridColumn72, Me.BandedGridColumn71, Me.BandedGridColumn73, Me.BandedGridColumn70, Me.BandedGridColumn69, Me.BandedGridColumn68, Me.BandedGridColumn74, Me.BandedGridColumn75, Me.colFolioReservacion, Me.colNombreMovimiento, Me.colGrupo, Me.colAuditoriaPolizasFecha, Me.colAuditoriaPolizasUsuario, Me.colAuditoriaTarifasFecha, Me.colAuditoriaTarifasUsuario, Me.colCheckInHechoPor, Me.colCheckOutHechoPor, Me.colRequiereDesayuno, Me.colRequiereTransporte, Me.colTipoMovimiento, Me.colTelefono, Me.colStatus, Me.colNombreAgencia, Me.colNombrePlan, Me.colCreatedBy, Me.colFacturas})
        Me.colIDRoom.FieldName = "IDRoom"
        Me.colIDRoom.Visible = True
        Me.colNumero.FieldName = "Numero"
        Me.colNumero.Visible = True
        Me.colHospedaje.FieldName = "Hospedaje"
        Me.colHospedaje.Visible = True
        Me.colAlimentos.FieldName = "Alimentos"
        Me.colAlimentos.Visible = True
        Me.colOtrosCargos.FieldName = "OtrosCargos"
        Me.colOtrosCargos.Visible = True
        Me.colVoucherAbiertoMonto.FieldName = "VoucherAbiertoMonto"
        Me.colVoucherAbiertoMonto.Visible = True
        Me.colSaldoGarantia.FieldName = "SaldoGarantia"
        Me.colSaldoGarantia.Visible = True
        Me.colNoches.FieldName = "Noches"
        Me.colNoches.Visible = True
        Me.BandedGridColumn1.Caption = "BandedGridColumn1"
        Me.BandedGridColumn1.Visible = True
        Me.BandedGridColumn5.Caption = "BandedGridColumn5"
        Me.BandedGridColumn5.Visible = True
        Me.BandedGridColumn6.Caption = "BandedGridColumn6"
        Me.BandedGridColumn6.Visible = True
        Me.BandedGridColumn7.Caption = "BandedGridColumn7"
        Me.BandedGridColumn7.Visible = True
        Me.BandedGridColumn8.Caption = "BandedGridColumn8"
        Me.BandedGridColumn8.Visible = True
        Me.BandedGridColumn10.Caption = "BandedGridColumn10"
        Me.BandedGridColumn10.Visible = True
        Me.BandedGridColumn11.Caption = "BandedGridColumn11"
        Me.BandedGridColumn11.Visible = True
        Me.BandedGridColumn12.Caption = "BandedGridColumn12"
        Me.BandedGridColumn12.Visible = True
        Me.BandedGridColumn13.Caption = "BandedGridColumn13"
        Me.BandedGridColumn13.Visible = True
        Me.BandedGridColumn14.Caption = "BandedGridColumn14"
        Me.BandedGridColumn14.Visible = True
        Me.BandedGridColumn15.Caption = "BandedGridColumn15"
        Me.BandedGridColumn15.Visible = True
        Me.BandedGridColumn16.Caption = "BandedGridColumn16"
        Me.BandedGridColumn16.Visible = True
        Me.BandedGridColumn17.Caption = "BandedGridColumn17"
        Me.BandedGridColumn17.Visible = True
        Me.BandedGridColumn18.Caption = "BandedGridColumn18"
        Me.BandedGridColumn18.Visible = True
        Me.BandedGridColumn19.Caption = "BandedGridColumn19"
        Me.BandedGridColumn19.Visible = True
        Me.BandedGridColumn20.Caption = "BandedGridColumn20"
        Me.BandedGridColumn20.Visible = True
        Me.BandedGridColumn22.Caption = "BandedGridColumn22"
        Me.BandedGridColumn22.Visible = True
        Me.BandedGridColumn23.Caption = "BandedGridColumn23"
        Me.BandedGridColumn23.Visible = True
        Me.BandedGridColumn24.Caption = "BandedGridColumn24"
        Me.BandedGridColumn24.Visible = True
        Me.BandedGridColumn25.Caption = "BandedGridColumn25"
        Me.BandedGridColumn25.Visible = True
        Me.BandedGridColumn26.Caption = "BandedGridColumn26"
        Me.BandedGridColumn26.Visible = True
        Me.BandedGridColumn3.Caption = "BandedGridColumn3"
        Me.BandedGridColumn3.Visible = True
        Me.BandedGridColumn4.Caption = "BandedGridColumn4"
        Me.BandedGridColumn4.Visible = True
        Me.BandedGridColumn2.Caption = "BandedGridColumn2"
        Me.BandedGridColumn2.Visible = True
        Me.BandedGridColumn9.Caption = "BandedGridColumn9"
        Me.BandedGridColumn9.Visible = True
        Me.BandedGridColumn55.Caption = "BandedGridColumn55"
        Me.BandedGridColumn55.Visible = True
        Me.BandedGridColumn56.Caption = "BandedGridColumn56"
        Me.BandedGridColumn56.Visible = True
        Me.BandedGridColumn65.Caption = "BandedGridColumn65"
        Me.BandedGridColumn65.Visible = True
        Me.BandedGridColumn27.Caption = "BandedGridColumn27"
        Me.BandedGridColumn27.Visible = True
        Me.BandedGridColumn21.Caption = "BandedGridColumn21"
        Me.BandedGridColumn21.Visible = True
        Me.BandedGridColumn61.Caption = "BandedGridColumn61"
        Me.BandedGridColumn61.Visible = True
        Me.BandedGridColumn60.Caption = "BandedGridColumn60"
        Me.BandedGridColumn60.Visible = True
        Me.BandedGridColumn62.Caption = "BandedGridColumn62"
        Me.BandedGridColumn62.Visible = True
        Me.BandedGridColumn59.Caption = "BandedGridColumn59"
        Me.BandedGridColumn59.Visible = True
        Me.BandedGridColumn58.Caption = "BandedGridColumn58"
        Me.BandedGridColumn58.Visible = True
        Me.BandedGridColumn57.Caption = "BandedGridColumn57"
        Me.BandedGridColumn57.Visible = True
        Me.BandedGridColumn63.Caption = "BandedGridColumn63"
        Me.BandedGridColumn63.Visible = True
        Me.BandedGridColumn64.Caption = "BandedGridColumn64"
        Me.BandedGridColumn64.Visible = True
        Me.BandedGridColumn28.Caption = "BandedGridColumn28"
        Me.BandedGridColumn28.Visible = True
        Me.BandedGridColumn32.Caption = "BandedGridColumn32"
        Me.BandedGridColumn32.Visible = True
        Me.BandedGridColumn33.Caption = "BandedGridColumn33"
        Me.BandedGridColumn33.Visible = True
        Me.BandedGridColumn34.Caption = "BandedGridColumn34"
        Me.BandedGridColumn34.Visible = True
        Me.BandedGridColumn35.Caption = "BandedGridColumn35"
        Me.BandedGridColumn35.Visible = True
        Me.BandedGridColumn37.Caption = "BandedGridColumn37"
        Me.BandedGridColumn37.Visible = True
        Me.BandedGridColumn38.Caption = "BandedGridColumn38"
        Me.BandedGridColumn38.Visible = True
        Me.BandedGridColumn39.Caption = "BandedGridColumn39"
        Me.BandedGridColumn39.Visible = True
        Me.BandedGridColumn40.Caption = "BandedGridColumn40"
        Me.BandedGridColumn40.Visible = True
        Me.BandedGridColumn41.Caption = "BandedGridColumn41"
        Me.BandedGridColumn41.Visible = True
        Me.BandedGridColumn42.Caption = "BandedGridColumn42"
        Me.BandedGridColumn42.Visible = True
        Me.BandedGridColumn43.Caption = "BandedGridColumn43"
        Me.BandedGridColumn43.Visible = True
        Me.BandedGridColumn44.Caption = "BandedGridColumn44"
        Me.BandedGridColumn44.Visible = True
        Me.BandedGridColumn45.Caption = "BandedGridColumn45"
        Me.BandedGridColumn45.Visible = True
        Me.BandedGridColumn46.Caption = "BandedGridColumn46"
        Me.BandedGridColumn46.Visible = True
        Me.BandedGridColumn47.Caption = "BandedGridColumn47"
        Me.BandedGridColumn47.Visible = True
        Me.BandedGridColumn49.Caption = "BandedGridColumn49"
        Me.BandedGridColumn49.Visible = True
        Me.BandedGridColumn50.Caption = "BandedGridColumn50"
        Me.BandedGridColumn50.Visible = True
        Me.BandedGridColumn51.Caption = "BandedGridColumn51"
        Me.BandedGridColumn51.Visible = True
        Me.BandedGridColumn52.Caption = "BandedGridColumn52"
        Me.BandedGridColumn52.Visible = True
        Me.BandedGridColumn53.Caption = "BandedGridColumn53"
        Me.BandedGridColumn53.Visible = True
        Me.BandedGridColumn30.Caption = "BandedGridColumn30"
        Me.BandedGridColumn30.Visible = True
        Me.BandedGridColumn31.Caption = "BandedGridColumn31"
        Me.BandedGridColumn31.Visible = True
        Me.BandedGridColumn29.Caption = "BandedGridColumn29"
        Me.BandedGridColumn29.Visible = True
        Me.BandedGridColumn36.Caption = "BandedGridColumn36"
        Me.BandedGridColumn36.Visible = True
        Me.BandedGridColumn66.Caption = "BandedGridColumn66"
        Me.BandedGridColumn66.Visible = True
        Me.BandedGridColumn67.Caption = "BandedGridColumn67"
        Me.BandedGridColumn67.Visible = True
        Me.BandedGridColumn76.Caption = "BandedGridColumn76"
        Me.BandedGridColumn76.Visible = True
        Me.BandedGridColumn54.Caption = "BandedGridColumn54"
        Me.BandedGridColumn54.Visible = True
        Me.BandedGridColumn48.Caption = "BandedGridColumn48"
        Me.BandedGridColumn48.Visible = True
        Me.BandedGridColumn72.Caption = "BandedGridColumn72"
        Me.BandedGridColumn72.Visible = True
        Me.BandedGridColumn71.Caption = "BandedGridColumn71"
        Me.BandedGridColumn71.Visible = True
        Me.BandedGridColumn73.Caption = "BandedGridColumn73"
        Me.BandedGridColumn73.Visible = True
        Me.BandedGridColumn70.Caption = "BandedGridColumn70"
        Me.BandedGridColumn70.Visible = True
        Me.BandedGridColumn69.Caption = "BandedGridColumn69"
        Me.BandedGridColumn69.Visible = True
        Me.BandedGridColumn68.Caption = "BandedGridColumn68"
        Me.BandedGridColumn68.Visible = True
        Me.BandedGridColumn74.Caption = "BandedGridColumn74"
        Me.BandedGridColumn74.Visible = True
        Me.BandedGridColumn75.Caption = "BandedGridColumn75"
        Me.BandedGridColumn75.Visible = True
        Me.colFolioReservacion.FieldName = "FolioReservacion"
        Me.colFolioReservacion.Visible = True
        Me.colNombreMovimiento.FieldName = "NombreMovimiento"
        Me.colNombreMovimiento.Visible = True
        Me.colGrupo.FieldName = "Grupo"
        Me.colGrupo.Visible = True
        Me.colAuditoriaPolizasFecha.FieldName = "AuditoriaPolizasFecha"
        Me.colAuditoriaPolizasFecha.Visible = True
        Me.colAuditoriaPolizasUsuario.FieldName = "AuditoriaPolizasUsuario"
        Me.colAuditoriaPolizasUsuario.Visible = True
        Me.colAuditoriaTarifasFecha.FieldName = "AuditoriaTarifasFecha"
        Me.colAuditoriaTarifasFecha.Visible = True
        Me.colAuditoriaTarifasUsuario.FieldName = "AuditoriaTarifasUsuario"
        Me.colAuditoriaTarifasUsuario.Visible = True
        Me.colCheckInHechoPor.FieldName = "CheckInHechoPor"
        Me.colCheckInHechoPor.Visible = True
        Me.colCheckOutHechoPor.FieldName = "CheckOutHechoPor"
        Me.colCheckOutHechoPor.Visible = True
        Me.colRequiereDesayuno.FieldName = "RequiereDesayuno"
        Me.colRequiereDesayuno.Visible = True
        Me.colRequiereTransporte.FieldName = "RequiereTransporte"
        Me.colRequiereTransporte.Visible = True
        Me.colTipoMovimiento.FieldName = "TipoMovimiento"
        Me.colTipoMovimiento.Visible = True
        Me.colTelefono.FieldName = "Telefono"
        Me.colTelefono.Visible = True
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Visible = True
        Me.colNombreAgencia.FieldName = "NombreAgencia"
        Me.colNombreAgencia.Visible = True
        Me.colNombrePlan.FieldName = "NombrePlan"
        Me.colNombrePlan.Visible = True
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.Visible = True
        Me.colFacturas.FieldName = "Facturas"
        Me.colFacturas.Visible = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabPage2.Text = "XtraTabPage2"
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel1.Width = 300
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel2.Width = 300
        Me.DockPanel2.Text = "DockPanel2"
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.XtraTabPage1.Text = "XtraTabPage1"
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl1.Height = 200
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl3.Height = 200
        Me.SchedulerControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SchedulerControl1.Height = 200
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage2)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage1)
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2_Container.Controls.Add(Me.StandaloneBarDockControl1)
        Me.XtraTabPage1.Controls.Add(Me.GridControl2)
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Controls.Add(Me.GridControl3)
        Me.XtraTabPage1.Controls.Add(Me.SchedulerControl1)
        Me.XtraTabPage1.Controls.Add(Me.StandaloneBarDockControl2)
        '
        'HotelCheckInForm2
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.XtraTabControl1)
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
        Me.Name = "HotelCheckInForm2"
        Me.Text = "HotelCheckInForm2"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DesdeEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents HastaEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CargaDS As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents SchedulerStorage1 As DevExpress.XtraScheduler.SchedulerStorage
    Friend WithEvents DS_HOTEL As ElraDor.DS_HOTEL
    Friend WithEvents HOTCheckInInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colIDCheckIn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colHabitaciones As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAdultos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNiños As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBebes As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFolioFisico As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDReservacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRequiereCuna As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRequiereCamaExtra As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRequiereAsistenciaEspecial As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRazonHospedaje As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPais As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaCheckIn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaCheckOut As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colHuespedes As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colObservaciones1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colFechaCheckInReal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaCheckOutReal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colCargos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPagos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSaldo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridViewDetalleHabitaciones As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents GridBand13 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDRoom As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumero As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colHospedaje As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAlimentos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colOtrosCargos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVoucherAbiertoMonto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSaldoGarantia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNoches As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RoomsCronogramaBinding As System.Windows.Forms.BindingSource
    Friend WithEvents GridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn16 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn20 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn22 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn23 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn24 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn25 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn26 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand15 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn55 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn56 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn65 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand16 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn27 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn21 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand17 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn61 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn60 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn62 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn59 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn58 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn57 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand18 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn63 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn64 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn28 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn32 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn33 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn34 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn35 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn37 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn38 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn39 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn40 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn41 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn42 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn43 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn44 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn45 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn46 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn47 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn49 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn50 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn51 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn52 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn53 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand8 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn30 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn31 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn29 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn36 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand9 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand19 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn66 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn67 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn76 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand20 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn54 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn48 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand21 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn72 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn71 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn73 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn70 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn69 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn68 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand22 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn74 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn75 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SchedulerControl1 As DevExpress.XtraScheduler.SchedulerControl
    Friend WithEvents ResourcesTree1 As DevExpress.XtraScheduler.UI.ResourcesTree
    Friend WithEvents colNumero2 As DevExpress.XtraScheduler.Native.ResourceTreeColumn
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents UsuarioLbl As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents HOTRoomsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colEstadoHabitacion As DevExpress.XtraScheduler.Native.ResourceTreeColumn
    Friend WithEvents colTipoHabitacion As DevExpress.XtraScheduler.Native.ResourceTreeColumn
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem3 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colPiso As DevExpress.XtraScheduler.Native.ResourceTreeColumn
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colFolioReservacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colNombreMovimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colGrupo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAuditoriaPolizasFecha As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAuditoriaPolizasUsuario As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAuditoriaTarifasFecha As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAuditoriaTarifasUsuario As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCheckInHechoPor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCheckOutHechoPor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRequiereDesayuno As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRequiereTransporte As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoMovimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTelefono As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RegistrosVisiblesEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents RibbonPage5 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colNombreAgencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombrePlan As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand11 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand10 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand12 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand24 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand14 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand23 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colFacturas As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RibbonGalleryBarItem1 As DevExpress.XtraBars.RibbonGalleryBarItem
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
