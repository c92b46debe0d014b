Imports PMSCOMMON
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.Utils

Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HotelCheckInForm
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
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.DS_HOTEL = New ElraDor.DS_HOTEL()
        Me.HOTCheckInInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDCheckInTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaCheckInDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.FechaCheckOutDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.AdultosTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NiñosTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.BebesTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FolioFisicoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ResponsableNombreTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ResponsableIdentificacionTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Acompañante1NombreTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Acompañante1IdentificacionTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Acompañante2NombreTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Acompañante2IdentificacionTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Acompañante1FechaNacimientoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.Acompañante2FechaNacimientoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.IDReservacionTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.RequiereCunaCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.RequiereCamaExtraCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.RequiereAsistenciaEspecialCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForIDCheckIn = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDRoom = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaCheckIn = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaCheckOut = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAdultos = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNiños = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForBebes = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAcompañante1FechaNacimiento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAcompañante2FechaNacimiento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDReservacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForRazonHospedaje = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPais = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDPlan = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TabbedControlGroup1 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.ItemForResponsableNombre = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForResponsableIdentificacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForResponsableTipoIdentificacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForAcompañante1Nombre = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAcompañante1Identificacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAcompañante1TipoIdentificacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForAcompañante2Nombre = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAcompañante2Identificacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAcompañante2TipoIdentificacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForRequiereCuna = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForRequiereCamaExtra = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForRequiereAsistenciaEspecial = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.ObservacionesMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ResponsableTipoIdentificacionComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Acompañante1TipoIdentificacionComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Acompañante2TipoIdentificacionComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.IDRoomLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.IDPlanLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.ResponsableFechaNacimientoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.VehiculoTipoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.VehiculoPlacasTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.VehiculoMarcaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.VehiculoColorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaCheckOutRealDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.CheckOutHechoPorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup10 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForCheckOutHechoPor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForResponsableFechaNacimiento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup9 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForVehiculoTipo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForVehiculoPlacas = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForVehiculoMarca = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForVehiculoColor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaCheckOutReal = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup11 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup12 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.LayoutControlGroup14 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForObservaciones = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFolioFisico = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TelefonoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.EmailTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.GrupoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.GrupoRazonTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup8 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForGrupo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForGrupoRazon = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTelefono = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEmail = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDAgencia = New DevExpress.XtraLayout.LayoutControlItem()
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.CargaAsync = New System.ComponentModel.BackgroundWorker()
        Me.RazonHospedajeComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.HOTCheckInInfoRoomsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.colIDCheckInRoom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCheckIn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDRoom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersona1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersona2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersona3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersona4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.HOTCheckInInfoRoomsDetalleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDCheckInRoomDetalle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCheckInRoom1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreCompleto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIdentificacionTipo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colIdentificacionNumero = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaNacimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRutaFile1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.NumeroCajaFuerteTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ControlRemotoAireTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ControlRemotoTVTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CiudadTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IDCheckInConcentradorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForNumeroCajaFuerte = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForControlRemotoTV = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForControlRemotoAire = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDSegmento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEstado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCiudad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDCheckInConcentrador = New DevExpress.XtraLayout.LayoutControlItem()
        Me.IDAgenciaLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.IDSegmentoLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.FechaCheckInRealDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.CheckInHechoPorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForCheckInHechoPor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaCheckInReal = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.colNumero = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstadoHabitacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.VoucherAbiertoOperacionTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.VoucherAbiertoMontoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForVoucherAbiertoOperacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForVoucherAbiertoMonto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.HOTPlanesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.RequiereTransporteCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.EsquemaFacturacionComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ItemForStatus = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForRequiereTransporte = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEsquemaFacturacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.CreatedByTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CreatedTimeDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.PrivacidadEnvioPublicadHotelComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ItemForPrivacidadEnvioPublicadHotel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCreatedBy = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCreatedTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TipoMovimientoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForTipoMovimiento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.PaisComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.EstadoComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.colIDTarifa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTarifaNoche = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.Catalogos1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.HOTAgenciasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FolioReservacionTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForFolioReservacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.AuditoriaTarifasUsuarioTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.AuditoriaTarifasFechaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.AuditoriaPolizasUsuarioTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.AuditoriaPolizasFechaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.LayoutControlGroup13 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForAuditoriaTarifasFecha = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAuditoriaTarifasUsuario = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAuditoriaPolizasUsuario = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAuditoriaPolizasFecha = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem27 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem28 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem29 = New DevExpress.XtraBars.BarButtonItem()
        Me.CanceladoLbl = New DevExpress.XtraBars.BarStaticItem()
        Me.colTarifaAlimentos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTarifaCambiadaFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTarifaCambiadaPor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTarifaOtros = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTarifaRazon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTarifaTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.IsCuentaPorCobrarCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.IsCargosLibresPermitidosCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.ItemForIsCuentaPorCobrar = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIsCargosLibresPermitidos = New DevExpress.XtraLayout.LayoutControlItem()
        Me.colMoneda = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem30 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem31 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem32 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem33 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem34 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem35 = New DevExpress.XtraBars.BarButtonItem()
        Me.NumeroPlanchaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NumeroSecadoraTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NumeroControlCableTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NumeroTablaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForNumeroPlancha = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNumeroSecadora = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNumeroControlCable = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNumeroTabla = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem36 = New DevExpress.XtraBars.BarButtonItem()
        Me.DockPanel3 = New DockPanel()
        Me.DockPanel3_Container = New ControlContainer()
        Me.BarButtonItem37 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem5, Me.Status, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem23, Me.BarButtonItem4, Me.BarButtonItem24, Me.BarButtonItem25, Me.BarButtonItem26, Me.BarButtonItem27, Me.BarButtonItem28, Me.BarButtonItem29, Me.CanceladoLbl, Me.BarButtonItem18, Me.BarButtonItem30, Me.BarButtonItem31, Me.BarButtonItem32, Me.BarButtonItem33, Me.BarButtonItem34, Me.BarButtonItem35, Me.BarButtonItem36, Me.BarButtonItem37})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.Pages.Add(Me.RibbonPage2)
        Me.RibbonControl.Pages.Add(Me.RibbonPage3)
        Me.RibbonControl.Pages.Add(Me.RibbonPage4)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage2.Groups.Add(Me.RibbonPageGroup4)
        Me.RibbonPage2.Groups.Add(Me.RibbonPageGroup5)
        Me.RibbonPage2.Groups.Add(Me.RibbonPageGroup8)
        Me.RibbonPage3.Groups.Add(Me.RibbonPageGroup9)
        Me.RibbonPage3.Groups.Add(Me.RibbonPageGroup7)
        Me.RibbonPage3.Groups.Add(Me.RibbonPageGroup10)
        Me.RibbonPage4.Groups.Add(Me.RibbonPageGroup6)
        Me.RibbonPage4.Groups.Add(Me.RibbonPageGroup11)
        Me.RibbonPage4.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage4.Groups.Add(Me.RibbonPageGroup12)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPage2.Text = "RibbonPage2"
        Me.RibbonPage3.Text = "RibbonPage3"
        Me.RibbonPage4.Text = "RibbonPage4"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem5)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem6)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem7)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem8)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem9)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem10)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem11)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem12)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem13)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem14)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem15)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem16)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem17)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem19)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem20)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem21)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem22)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem23)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem4)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem24)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem25)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem26)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem27)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem28)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem29)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem18)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem30)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem31)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem32)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem33)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem34)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem35)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem36)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem37)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        Me.RibbonPageGroup8.Text = "RibbonPageGroup8"
        Me.RibbonPageGroup9.Text = "RibbonPageGroup9"
        Me.RibbonPageGroup7.Text = "RibbonPageGroup7"
        Me.RibbonPageGroup10.Text = "RibbonPageGroup10"
        Me.RibbonPageGroup6.Text = "RibbonPageGroup6"
        Me.RibbonPageGroup11.Text = "RibbonPageGroup11"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.RibbonPageGroup12.Text = "RibbonPageGroup12"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.Status.Caption = "Status"
        Me.Status.Edit = Me.RepositoryItemProgressBar1
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        Me.BarButtonItem14.Caption = "BarButtonItem14"
        Me.BarButtonItem15.Caption = "BarButtonItem15"
        Me.BarButtonItem16.Caption = "BarButtonItem16"
        Me.BarButtonItem17.Caption = "BarButtonItem17"
        Me.BarButtonItem19.Caption = "BarButtonItem19"
        Me.BarButtonItem20.Caption = "BarButtonItem20"
        Me.BarButtonItem21.Caption = "BarButtonItem21"
        Me.BarButtonItem22.Caption = "BarButtonItem22"
        Me.BarButtonItem23.Caption = "BarButtonItem23"
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem24.Caption = "BarButtonItem24"
        Me.BarButtonItem25.Caption = "BarButtonItem25"
        Me.BarButtonItem26.Caption = "BarButtonItem26"
        Me.BarButtonItem27.Caption = "BarButtonItem27"
        Me.BarButtonItem28.Caption = "BarButtonItem28"
        Me.BarButtonItem29.Caption = "BarButtonItem29"
        Me.CanceladoLbl.Caption = "CanceladoLbl"
        Me.BarButtonItem18.Caption = "BarButtonItem18"
        Me.BarButtonItem30.Caption = "BarButtonItem30"
        Me.BarButtonItem31.Caption = "BarButtonItem31"
        Me.BarButtonItem32.Caption = "BarButtonItem32"
        Me.BarButtonItem33.Caption = "BarButtonItem33"
        Me.BarButtonItem34.Caption = "BarButtonItem34"
        Me.BarButtonItem35.Caption = "BarButtonItem35"
        Me.BarButtonItem36.Caption = "BarButtonItem36"
        Me.BarButtonItem37.Caption = "BarButtonItem37"
        Me.RibbonStatusBar.ItemLinks.Add(Me.Status)
        Me.RibbonStatusBar.ItemLinks.Add(Me.CanceladoLbl)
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
        Me.HOTCheckInInfoRoomsBindingSource.DataMember = "HOT_CheckInInfo_Rooms"
        Me.HOTCheckInInfoRoomsBindingSource.DataSource = Me.DS_HOTEL
        Me.HOTCheckInInfoRoomsDetalleBindingSource.DataMember = "HOT_CheckInInfo_Rooms_Detalle"
        Me.HOTCheckInInfoRoomsDetalleBindingSource.DataSource = Me.DS_HOTEL
        Me.HOTPlanesBindingSource.DataMember = "HOT_Planes"
        Me.HOTPlanesBindingSource.DataSource = Me.DS_HOTEL
        Me.Catalogos1BindingSource.DataMember = "Catalogos1"
        Me.Catalogos1BindingSource.DataSource = Me.DS_HOTEL
        Me.HOTAgenciasBindingSource.DataMember = "HOT_Agencias"
        Me.HOTAgenciasBindingSource.DataSource = Me.DS_HOTEL
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.HOTCheckInInfoRoomsBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.HOTCheckInInfoRoomsDetalleBindingSource
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.Add(Me.GridView2)
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemComboBox1)
        Me.RibbonControl.RepositoryItems.Add(Me.RepositoryItemProgressBar1)
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDCheckInRoom, Me.colIDCheckIn, Me.colIDRoom, Me.colPersona1, Me.colPersona2, Me.colPersona3, Me.colPersona4})
        Me.colIDCheckInRoom.FieldName = "IDCheckInRoom"
        Me.colIDCheckInRoom.Visible = True
        Me.colIDCheckIn.FieldName = "IDCheckIn"
        Me.colIDCheckIn.Visible = True
        Me.colIDRoom.FieldName = "IDRoom"
        Me.colIDRoom.Visible = True
        Me.colPersona1.FieldName = "Persona1"
        Me.colPersona1.Visible = True
        Me.colPersona2.FieldName = "Persona2"
        Me.colPersona2.Visible = True
        Me.colPersona3.FieldName = "Persona3"
        Me.colPersona3.Visible = True
        Me.colPersona4.FieldName = "Persona4"
        Me.colPersona4.Visible = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDCheckInRoomDetalle, Me.colIDCheckInRoom1, Me.colNombreCompleto, Me.colIdentificacionTipo, Me.colIdentificacionNumero, Me.colFechaNacimiento, Me.colRutaFile1, Me.colNumero, Me.colEstadoHabitacion, Me.colIDTarifa, Me.colTarifaNoche, Me.colTarifaAlimentos, Me.colTarifaCambiadaFecha, Me.colTarifaCambiadaPor, Me.colTarifaOtros, Me.colTarifaRazon, Me.colTarifaTotal, Me.colMoneda})
        Me.colIDCheckInRoomDetalle.FieldName = "IDCheckInRoomDetalle"
        Me.colIDCheckInRoomDetalle.Visible = True
        Me.colIDCheckInRoom1.FieldName = "IDCheckInRoom"
        Me.colIDCheckInRoom1.Visible = True
        Me.colNombreCompleto.FieldName = "NombreCompleto"
        Me.colNombreCompleto.Visible = True
        Me.colIdentificacionTipo.FieldName = "IdentificacionTipo"
        Me.colIdentificacionTipo.Visible = True
        Me.colIdentificacionNumero.FieldName = "IdentificacionNumero"
        Me.colIdentificacionNumero.Visible = True
        Me.colFechaNacimiento.FieldName = "FechaNacimiento"
        Me.colFechaNacimiento.Visible = True
        Me.colRutaFile1.FieldName = "RutaFile1"
        Me.colRutaFile1.Visible = True
        Me.colNumero.FieldName = "Numero"
        Me.colNumero.Visible = True
        Me.colEstadoHabitacion.FieldName = "EstadoHabitacion"
        Me.colEstadoHabitacion.Visible = True
        Me.colIDTarifa.FieldName = "IDTarifa"
        Me.colIDTarifa.Visible = True
        Me.colTarifaNoche.FieldName = "TarifaNoche"
        Me.colTarifaNoche.Visible = True
        Me.colTarifaAlimentos.FieldName = "TarifaAlimentos"
        Me.colTarifaAlimentos.Visible = True
        Me.colTarifaCambiadaFecha.FieldName = "TarifaCambiadaFecha"
        Me.colTarifaCambiadaFecha.Visible = True
        Me.colTarifaCambiadaPor.FieldName = "TarifaCambiadaPor"
        Me.colTarifaCambiadaPor.Visible = True
        Me.colTarifaOtros.FieldName = "TarifaOtros"
        Me.colTarifaOtros.Visible = True
        Me.colTarifaRazon.FieldName = "TarifaRazon"
        Me.colTarifaRazon.Visible = True
        Me.colTarifaTotal.FieldName = "TarifaTotal"
        Me.colTarifaTotal.Visible = True
        Me.colMoneda.FieldName = "Moneda"
        Me.colMoneda.Visible = True
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControlGroup1.Items.Add(Me.ItemForIDCheckIn)
        Me.ItemForIDCheckIn.Control = Me.IDCheckInTextEdit
        Me.ItemForIDCheckIn.Text = "ItemForIDCheckIn"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForIDRoom)
        Me.ItemForIDRoom.Control = Me.IDRoomLookUpEdit
        Me.ItemForIDRoom.Text = "ItemForIDRoom"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForFechaCheckIn)
        Me.ItemForFechaCheckIn.Control = Me.FechaCheckInDateEdit
        Me.ItemForFechaCheckIn.Text = "ItemForFechaCheckIn"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForFechaCheckOut)
        Me.ItemForFechaCheckOut.Control = Me.FechaCheckOutDateEdit
        Me.ItemForFechaCheckOut.Text = "ItemForFechaCheckOut"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForAdultos)
        Me.ItemForAdultos.Control = Me.AdultosTextEdit
        Me.ItemForAdultos.Text = "ItemForAdultos"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForNiños)
        Me.ItemForNiños.Control = Me.NiñosTextEdit
        Me.ItemForNiños.Text = "ItemForNiños"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForBebes)
        Me.ItemForBebes.Control = Me.BebesTextEdit
        Me.ItemForBebes.Text = "ItemForBebes"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForAcompañante1FechaNacimiento)
        Me.ItemForAcompañante1FechaNacimiento.Control = Me.Acompañante1FechaNacimientoDateEdit
        Me.ItemForAcompañante1FechaNacimiento.Text = "ItemForAcompañante1FechaNacimiento"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForAcompañante2FechaNacimiento)
        Me.ItemForAcompañante2FechaNacimiento.Control = Me.Acompañante2FechaNacimientoDateEdit
        Me.ItemForAcompañante2FechaNacimiento.Text = "ItemForAcompañante2FechaNacimiento"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForIDReservacion)
        Me.ItemForIDReservacion.Control = Me.IDReservacionTextEdit
        Me.ItemForIDReservacion.Text = "ItemForIDReservacion"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForRazonHospedaje)
        Me.ItemForRazonHospedaje.Control = Me.RazonHospedajeComboBoxEdit
        Me.ItemForRazonHospedaje.Text = "ItemForRazonHospedaje"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForPais)
        Me.ItemForPais.Control = Me.PaisComboBoxEdit
        Me.ItemForPais.Text = "ItemForPais"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForIDPlan)
        Me.ItemForIDPlan.Control = Me.IDPlanLookUpEdit
        Me.ItemForIDPlan.Text = "ItemForIDPlan"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForResponsableNombre)
        Me.ItemForResponsableNombre.Control = Me.ResponsableNombreTextEdit
        Me.ItemForResponsableNombre.Text = "ItemForResponsableNombre"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForResponsableIdentificacion)
        Me.ItemForResponsableIdentificacion.Control = Me.ResponsableIdentificacionTextEdit
        Me.ItemForResponsableIdentificacion.Text = "ItemForResponsableIdentificacion"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForResponsableTipoIdentificacion)
        Me.ItemForResponsableTipoIdentificacion.Control = Me.ResponsableTipoIdentificacionComboBoxEdit
        Me.ItemForResponsableTipoIdentificacion.Text = "ItemForResponsableTipoIdentificacion"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForAcompañante1Nombre)
        Me.ItemForAcompañante1Nombre.Control = Me.Acompañante1NombreTextEdit
        Me.ItemForAcompañante1Nombre.Text = "ItemForAcompañante1Nombre"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForAcompañante1Identificacion)
        Me.ItemForAcompañante1Identificacion.Control = Me.Acompañante1IdentificacionTextEdit
        Me.ItemForAcompañante1Identificacion.Text = "ItemForAcompañante1Identificacion"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForAcompañante1TipoIdentificacion)
        Me.ItemForAcompañante1TipoIdentificacion.Control = Me.Acompañante1TipoIdentificacionComboBoxEdit
        Me.ItemForAcompañante1TipoIdentificacion.Text = "ItemForAcompañante1TipoIdentificacion"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForAcompañante2Nombre)
        Me.ItemForAcompañante2Nombre.Control = Me.Acompañante2NombreTextEdit
        Me.ItemForAcompañante2Nombre.Text = "ItemForAcompañante2Nombre"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForAcompañante2Identificacion)
        Me.ItemForAcompañante2Identificacion.Control = Me.Acompañante2IdentificacionTextEdit
        Me.ItemForAcompañante2Identificacion.Text = "ItemForAcompañante2Identificacion"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForAcompañante2TipoIdentificacion)
        Me.ItemForAcompañante2TipoIdentificacion.Control = Me.Acompañante2TipoIdentificacionComboBoxEdit
        Me.ItemForAcompañante2TipoIdentificacion.Text = "ItemForAcompañante2TipoIdentificacion"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForRequiereCuna)
        Me.ItemForRequiereCuna.Control = Me.RequiereCunaCheckEdit
        Me.ItemForRequiereCuna.Text = "ItemForRequiereCuna"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForRequiereCamaExtra)
        Me.ItemForRequiereCamaExtra.Control = Me.RequiereCamaExtraCheckEdit
        Me.ItemForRequiereCamaExtra.Text = "ItemForRequiereCamaExtra"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForRequiereAsistenciaEspecial)
        Me.ItemForRequiereAsistenciaEspecial.Control = Me.RequiereAsistenciaEspecialCheckEdit
        Me.ItemForRequiereAsistenciaEspecial.Text = "ItemForRequiereAsistenciaEspecial"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForCheckOutHechoPor)
        Me.ItemForCheckOutHechoPor.Control = Me.CheckOutHechoPorTextEdit
        Me.ItemForCheckOutHechoPor.Text = "ItemForCheckOutHechoPor"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForResponsableFechaNacimiento)
        Me.ItemForResponsableFechaNacimiento.Control = Me.ResponsableFechaNacimientoDateEdit
        Me.ItemForResponsableFechaNacimiento.Text = "ItemForResponsableFechaNacimiento"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForVehiculoTipo)
        Me.ItemForVehiculoTipo.Control = Me.VehiculoTipoTextEdit
        Me.ItemForVehiculoTipo.Text = "ItemForVehiculoTipo"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForVehiculoPlacas)
        Me.ItemForVehiculoPlacas.Control = Me.VehiculoPlacasTextEdit
        Me.ItemForVehiculoPlacas.Text = "ItemForVehiculoPlacas"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForVehiculoMarca)
        Me.ItemForVehiculoMarca.Control = Me.VehiculoMarcaTextEdit
        Me.ItemForVehiculoMarca.Text = "ItemForVehiculoMarca"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForVehiculoColor)
        Me.ItemForVehiculoColor.Control = Me.VehiculoColorTextEdit
        Me.ItemForVehiculoColor.Text = "ItemForVehiculoColor"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForFechaCheckOutReal)
        Me.ItemForFechaCheckOutReal.Control = Me.FechaCheckOutRealDateEdit
        Me.ItemForFechaCheckOutReal.Text = "ItemForFechaCheckOutReal"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForObservaciones)
        Me.ItemForObservaciones.Control = Me.ObservacionesMemoEdit
        Me.ItemForObservaciones.Text = "ItemForObservaciones"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForFolioFisico)
        Me.ItemForFolioFisico.Control = Me.FolioFisicoTextEdit
        Me.ItemForFolioFisico.Text = "ItemForFolioFisico"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForGrupo)
        Me.ItemForGrupo.Control = Me.GrupoTextEdit
        Me.ItemForGrupo.Text = "ItemForGrupo"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForGrupoRazon)
        Me.ItemForGrupoRazon.Control = Me.GrupoRazonTextEdit
        Me.ItemForGrupoRazon.Text = "ItemForGrupoRazon"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForTelefono)
        Me.ItemForTelefono.Control = Me.TelefonoTextEdit
        Me.ItemForTelefono.Text = "ItemForTelefono"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForEmail)
        Me.ItemForEmail.Control = Me.EmailTextEdit
        Me.ItemForEmail.Text = "ItemForEmail"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForIDAgencia)
        Me.ItemForIDAgencia.Control = Me.IDAgenciaLookUpEdit
        Me.ItemForIDAgencia.Text = "ItemForIDAgencia"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForNumeroCajaFuerte)
        Me.ItemForNumeroCajaFuerte.Control = Me.NumeroCajaFuerteTextEdit
        Me.ItemForNumeroCajaFuerte.Text = "ItemForNumeroCajaFuerte"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForControlRemotoTV)
        Me.ItemForControlRemotoTV.Control = Me.ControlRemotoTVTextEdit
        Me.ItemForControlRemotoTV.Text = "ItemForControlRemotoTV"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForControlRemotoAire)
        Me.ItemForControlRemotoAire.Control = Me.ControlRemotoAireTextEdit
        Me.ItemForControlRemotoAire.Text = "ItemForControlRemotoAire"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForIDSegmento)
        Me.ItemForIDSegmento.Control = Me.IDSegmentoLookUpEdit
        Me.ItemForIDSegmento.Text = "ItemForIDSegmento"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForEstado)
        Me.ItemForEstado.Control = Me.EstadoComboBoxEdit
        Me.ItemForEstado.Text = "ItemForEstado"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForCiudad)
        Me.ItemForCiudad.Control = Me.CiudadTextEdit
        Me.ItemForCiudad.Text = "ItemForCiudad"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForIDCheckInConcentrador)
        Me.ItemForIDCheckInConcentrador.Control = Me.IDCheckInConcentradorTextEdit
        Me.ItemForIDCheckInConcentrador.Text = "ItemForIDCheckInConcentrador"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForCheckInHechoPor)
        Me.ItemForCheckInHechoPor.Control = Me.CheckInHechoPorTextEdit
        Me.ItemForCheckInHechoPor.Text = "ItemForCheckInHechoPor"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForFechaCheckInReal)
        Me.ItemForFechaCheckInReal.Control = Me.FechaCheckInRealDateEdit
        Me.ItemForFechaCheckInReal.Text = "ItemForFechaCheckInReal"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForVoucherAbiertoOperacion)
        Me.ItemForVoucherAbiertoOperacion.Control = Me.VoucherAbiertoOperacionTextEdit
        Me.ItemForVoucherAbiertoOperacion.Text = "ItemForVoucherAbiertoOperacion"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForVoucherAbiertoMonto)
        Me.ItemForVoucherAbiertoMonto.Control = Me.VoucherAbiertoMontoTextEdit
        Me.ItemForVoucherAbiertoMonto.Text = "ItemForVoucherAbiertoMonto"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForStatus)
        Me.ItemForStatus.Control = Me.StatusTextEdit
        Me.ItemForStatus.Text = "ItemForStatus"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForRequiereTransporte)
        Me.ItemForRequiereTransporte.Control = Me.RequiereTransporteCheckEdit
        Me.ItemForRequiereTransporte.Text = "ItemForRequiereTransporte"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForEsquemaFacturacion)
        Me.ItemForEsquemaFacturacion.Control = Me.EsquemaFacturacionComboBoxEdit
        Me.ItemForEsquemaFacturacion.Text = "ItemForEsquemaFacturacion"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForPrivacidadEnvioPublicadHotel)
        Me.ItemForPrivacidadEnvioPublicadHotel.Control = Me.PrivacidadEnvioPublicadHotelComboBoxEdit
        Me.ItemForPrivacidadEnvioPublicadHotel.Text = "ItemForPrivacidadEnvioPublicadHotel"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForCreatedBy)
        Me.ItemForCreatedBy.Control = Me.CreatedByTextEdit
        Me.ItemForCreatedBy.Text = "ItemForCreatedBy"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForCreatedTime)
        Me.ItemForCreatedTime.Control = Me.CreatedTimeDateEdit
        Me.ItemForCreatedTime.Text = "ItemForCreatedTime"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForTipoMovimiento)
        Me.ItemForTipoMovimiento.Control = Me.TipoMovimientoTextEdit
        Me.ItemForTipoMovimiento.Text = "ItemForTipoMovimiento"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForFolioReservacion)
        Me.ItemForFolioReservacion.Control = Me.FolioReservacionTextEdit
        Me.ItemForFolioReservacion.Text = "ItemForFolioReservacion"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForAuditoriaTarifasFecha)
        Me.ItemForAuditoriaTarifasFecha.Control = Me.AuditoriaTarifasFechaDateEdit
        Me.ItemForAuditoriaTarifasFecha.Text = "ItemForAuditoriaTarifasFecha"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForAuditoriaTarifasUsuario)
        Me.ItemForAuditoriaTarifasUsuario.Control = Me.AuditoriaTarifasUsuarioTextEdit
        Me.ItemForAuditoriaTarifasUsuario.Text = "ItemForAuditoriaTarifasUsuario"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForAuditoriaPolizasUsuario)
        Me.ItemForAuditoriaPolizasUsuario.Control = Me.AuditoriaPolizasUsuarioTextEdit
        Me.ItemForAuditoriaPolizasUsuario.Text = "ItemForAuditoriaPolizasUsuario"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForAuditoriaPolizasFecha)
        Me.ItemForAuditoriaPolizasFecha.Control = Me.AuditoriaPolizasFechaDateEdit
        Me.ItemForAuditoriaPolizasFecha.Text = "ItemForAuditoriaPolizasFecha"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForIsCuentaPorCobrar)
        Me.ItemForIsCuentaPorCobrar.Control = Me.IsCuentaPorCobrarCheckEdit
        Me.ItemForIsCuentaPorCobrar.Text = "ItemForIsCuentaPorCobrar"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForIsCargosLibresPermitidos)
        Me.ItemForIsCargosLibresPermitidos.Control = Me.IsCargosLibresPermitidosCheckEdit
        Me.ItemForIsCargosLibresPermitidos.Text = "ItemForIsCargosLibresPermitidos"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForNumeroPlancha)
        Me.ItemForNumeroPlancha.Control = Me.NumeroPlanchaTextEdit
        Me.ItemForNumeroPlancha.Text = "ItemForNumeroPlancha"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForNumeroSecadora)
        Me.ItemForNumeroSecadora.Control = Me.NumeroSecadoraTextEdit
        Me.ItemForNumeroSecadora.Text = "ItemForNumeroSecadora"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForNumeroControlCable)
        Me.ItemForNumeroControlCable.Control = Me.NumeroControlCableTextEdit
        Me.ItemForNumeroControlCable.Text = "ItemForNumeroControlCable"
        Me.LayoutControlGroup1.Items.Add(Me.ItemForNumeroTabla)
        Me.ItemForNumeroTabla.Control = Me.NumeroTablaTextEdit
        Me.ItemForNumeroTabla.Text = "ItemForNumeroTabla"
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RequiereCunaCheckEdit.Text = "RequiereCunaCheckEdit"
        Me.RequiereCamaExtraCheckEdit.Text = "RequiereCamaExtraCheckEdit"
        Me.RequiereAsistenciaEspecialCheckEdit.Text = "RequiereAsistenciaEspecialCheckEdit"
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel1.Width = 186
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelContainer1.Text = "panelContainer1"
        Me.DockPanel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel2.Width = 186
        Me.DockPanel2.Text = "DockPanel2"
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.RequiereTransporteCheckEdit.Text = "RequiereTransporteCheckEdit"
        Me.IsCuentaPorCobrarCheckEdit.Text = "IsCuentaPorCobrarCheckEdit"
        Me.IsCargosLibresPermitidosCheckEdit.Text = "IsCargosLibresPermitidosCheckEdit"
        Me.DockPanel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel3.Width = 186
        Me.DockPanel3.Text = "DockPanel3"
        Me.DockPanel3_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Controls.Add(Me.IDCheckInTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaCheckInDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaCheckOutDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AdultosTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NiñosTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.BebesTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FolioFisicoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ResponsableNombreTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ResponsableIdentificacionTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Acompañante1NombreTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Acompañante1IdentificacionTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Acompañante2NombreTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Acompañante2IdentificacionTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Acompañante1FechaNacimientoDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Acompañante2FechaNacimientoDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDReservacionTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RequiereCunaCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RequiereCamaExtraCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RequiereAsistenciaEspecialCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ObservacionesMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ResponsableTipoIdentificacionComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Acompañante1TipoIdentificacionComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Acompañante2TipoIdentificacionComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDRoomLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDPlanLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ResponsableFechaNacimientoDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.VehiculoTipoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.VehiculoPlacasTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.VehiculoMarcaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.VehiculoColorTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaCheckOutRealDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CheckOutHechoPorTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TelefonoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.EmailTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.GrupoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.GrupoRazonTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RazonHospedajeComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NumeroCajaFuerteTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ControlRemotoAireTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ControlRemotoTVTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CiudadTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDCheckInConcentradorTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDAgenciaLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDSegmentoLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaCheckInRealDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CheckInHechoPorTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.VoucherAbiertoOperacionTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.VoucherAbiertoMontoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.StatusTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RequiereTransporteCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.EsquemaFacturacionComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CreatedByTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CreatedTimeDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PrivacidadEnvioPublicadHotelComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TipoMovimientoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PaisComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.EstadoComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FolioReservacionTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AuditoriaTarifasUsuarioTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AuditoriaTarifasFechaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AuditoriaPolizasUsuarioTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AuditoriaPolizasFechaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IsCuentaPorCobrarCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IsCargosLibresPermitidosCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NumeroPlanchaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NumeroSecadoraTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NumeroControlCableTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NumeroTablaTextEdit)
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1_Container.Controls.Add(Me.GridControl1)
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2_Container.Controls.Add(Me.GridControl2)
        Me.DockPanel2_Container.Controls.Add(Me.StandaloneBarDockControl1)
        Me.DockPanel2_Container.Controls.Add(Me.StandaloneBarDockControl2)
        Me.DockPanel3.Controls.Add(Me.DockPanel3_Container)
        '
        'HotelCheckInForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.DataLayoutControl1)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.DockPanel3)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "HotelCheckInForm"
        Me.Text = "HotelCheckInForm"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents DS_HOTEL As ElraDor.DS_HOTEL
    Friend WithEvents HOTCheckInInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IDCheckInTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaCheckInDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaCheckOutDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents AdultosTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NiñosTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BebesTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FolioFisicoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ResponsableNombreTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ResponsableIdentificacionTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Acompañante1NombreTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Acompañante1IdentificacionTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Acompañante2NombreTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Acompañante2IdentificacionTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Acompañante1FechaNacimientoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Acompañante2FechaNacimientoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents IDReservacionTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RequiereCunaCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RequiereCamaExtraCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RequiereAsistenciaEspecialCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDCheckIn As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDRoom As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaCheckIn As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaCheckOut As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAdultos As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNiños As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBebes As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAcompañante1FechaNacimiento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAcompañante2FechaNacimiento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDReservacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRazonHospedaje As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPais As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDPlan As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TabbedControlGroup1 As DevExpress.XtraLayout.TabbedControlGroup
    Friend WithEvents ItemForResponsableNombre As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForResponsableIdentificacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForResponsableTipoIdentificacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForAcompañante1Nombre As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAcompañante1Identificacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAcompañante1TipoIdentificacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForAcompañante2Nombre As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAcompañante2Identificacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAcompañante2TipoIdentificacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForRequiereCuna As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRequiereCamaExtra As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRequiereAsistenciaEspecial As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ObservacionesMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ResponsableTipoIdentificacionComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Acompañante1TipoIdentificacionComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Acompañante2TipoIdentificacionComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents IDRoomLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents IDPlanLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ResponsableFechaNacimientoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents VehiculoTipoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VehiculoPlacasTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VehiculoMarcaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VehiculoColorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaCheckOutRealDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents CheckOutHechoPorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup10 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForCheckOutHechoPor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForResponsableFechaNacimiento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup9 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForVehiculoTipo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForVehiculoPlacas As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForVehiculoMarca As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForVehiculoColor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaCheckOutReal As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup11 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup12 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LayoutControlGroup14 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForObservaciones As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFolioFisico As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TelefonoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EmailTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GrupoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GrupoRazonTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForGrupo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForGrupoRazon As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTelefono As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEmail As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDAgencia As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents CargaAsync As System.ComponentModel.BackgroundWorker
    Friend WithEvents RazonHospedajeComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents HOTCheckInInfoRoomsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents colIDCheckInRoom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCheckIn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDRoom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersona1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersona2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersona3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersona4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents HOTCheckInInfoRoomsDetalleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDCheckInRoomDetalle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCheckInRoom1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreCompleto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIdentificacionTipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colIdentificacionNumero As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaNacimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRutaFile1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents NumeroCajaFuerteTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ControlRemotoAireTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ControlRemotoTVTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CiudadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDCheckInConcentradorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForNumeroCajaFuerte As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForControlRemotoTV As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForControlRemotoAire As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDSegmento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEstado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCiudad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDCheckInConcentrador As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents IDAgenciaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents IDSegmentoLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents FechaCheckInRealDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents CheckInHechoPorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForCheckInHechoPor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaCheckInReal As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colNumero As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstadoHabitacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents VoucherAbiertoOperacionTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VoucherAbiertoMontoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForVoucherAbiertoOperacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForVoucherAbiertoMonto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents HOTPlanesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatusTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RequiereTransporteCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents EsquemaFacturacionComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ItemForStatus As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRequiereTransporte As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEsquemaFacturacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents CreatedByTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CreatedTimeDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents PrivacidadEnvioPublicadHotelComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ItemForPrivacidadEnvioPublicadHotel As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCreatedBy As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCreatedTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TipoMovimientoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForTipoMovimiento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PaisComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents EstadoComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents colIDTarifa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTarifaNoche As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Catalogos1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents HOTAgenciasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FolioReservacionTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForFolioReservacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents AuditoriaTarifasUsuarioTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AuditoriaTarifasFechaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents AuditoriaPolizasUsuarioTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AuditoriaPolizasFechaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LayoutControlGroup13 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForAuditoriaTarifasFecha As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAuditoriaTarifasUsuario As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAuditoriaPolizasUsuario As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAuditoriaPolizasFecha As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem27 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem28 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem29 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CanceladoLbl As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents colTarifaAlimentos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTarifaCambiadaFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTarifaCambiadaPor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTarifaOtros As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTarifaRazon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTarifaTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents IsCuentaPorCobrarCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents IsCargosLibresPermitidosCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ItemForIsCuentaPorCobrar As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIsCargosLibresPermitidos As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colMoneda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem30 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem31 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem32 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem33 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem34 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem35 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents NumeroPlanchaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NumeroSecadoraTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NumeroControlCableTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NumeroTablaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForNumeroPlancha As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNumeroSecadora As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNumeroControlCable As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNumeroTabla As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem36 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockPanel3 As DockPanel
    Friend WithEvents DockPanel3_Container As ControlContainer
    Friend WithEvents BarButtonItem37 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
End Namespace
