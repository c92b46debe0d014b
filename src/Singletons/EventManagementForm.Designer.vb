Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EventManagementForm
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

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.DS_Eventos = New ElraDor.DS_Eventos()
        Me.EVEEventosInfoBindingSource = New System.Windows.Forms.BindingSource()
        Me.IDEventoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NombreClienteTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NombreResponsableTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TelefonoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.emailTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DescripcionMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.IDClienteButtonEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.TipoEventoComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForIDEvento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDescripcion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDCliente = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTipoEvento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForNombreCliente = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNombreResponsable = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTelefono = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForemail = New DevExpress.XtraLayout.LayoutControlItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.EVEEventosInfoCronogramaBindingSource = New System.Windows.Forms.BindingSource()
        Me.EVESalonesBindingSource = New System.Windows.Forms.BindingSource()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.EVERelacionesBindingSource = New System.Windows.Forms.BindingSource()
        Me.colIDRelacionDocumentos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDEvento1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDDocumento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoRelacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreMovimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImporte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.EstatusComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.FechaEstimadaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.PersonasTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.MontajeMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.ItemForEstatus = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaEstimada = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPersonas = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForMontaje = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.EVERelacionesCheckInBindingSource = New System.Windows.Forms.BindingSource()
        Me.colIDRelacionCheckIn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDEvento2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCheckIn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaCheckIn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaCheckOut = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHabitaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHuesped = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarListItem1 = New DevExpress.XtraBars.BarListItem()
        Me.colCobrado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.colHabitacionesDetalle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl3 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.DataLayoutControl2 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.IDEventoCronogramaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.DesdeDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.HastaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.ObservacionesAmaLlavesMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.ObservacionesRecepcionMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.ObservacionesSeguridadMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.ObservacionesCocinaMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.ObservacionesMantenimientoMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.ObservacionesSistemasMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.ObservacionesCapitanMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.CostoSalonTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PersonasEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CostoPersonaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CostoExtraTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.ObservacionesGeneralMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.IDSalonLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.ItemForIDEventoCronograma = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDSalon = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDesde = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForHasta = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForObservacionesAmaLlaves = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForObservacionesSeguridad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForObservacionesCocina = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForObservacionesMantenimiento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForObservacionesSistemas = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCostoPersona = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCostoExtra = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForObservacionesGeneral = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForObservacionesCapitan = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForObservacionesRecepcion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCostoSalon = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator()
        Me.TotalEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SuspendLayout()
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarListItem1
        '
        Me.BarListItem1.Caption = "BarListItem1"
        Me.BarListItem1.Name = "BarListItem1"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        Me.BarButtonItem13.Name = "BarButtonItem13"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem7, Me.BarListItem1, Me.BarButtonItem3, Me.BarButtonItem13})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem11)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem12)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarListItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem13)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDRelacionDocumentos, Me.colIDEvento1, Me.colIDDocumento, Me.colTipoRelacion, Me.colNombreMovimiento, Me.colImporte})
        Me.GridView2.GridControl = Me.GridControl2
        Me.colIDRelacionDocumentos.FieldName = "IDRelacionDocumentos"
        Me.colIDRelacionDocumentos.Name = "colIDRelacionDocumentos"
        Me.colIDRelacionDocumentos.Visible = True
        Me.colIDRelacionDocumentos.VisibleIndex = 0
        Me.colIDEvento1.FieldName = "IDEvento1"
        Me.colIDEvento1.Name = "colIDEvento1"
        Me.colIDEvento1.Visible = True
        Me.colIDEvento1.VisibleIndex = 1
        Me.colIDDocumento.FieldName = "IDDocumento"
        Me.colIDDocumento.Name = "colIDDocumento"
        Me.colIDDocumento.Visible = True
        Me.colIDDocumento.VisibleIndex = 2
        Me.colTipoRelacion.FieldName = "TipoRelacion"
        Me.colTipoRelacion.Name = "colTipoRelacion"
        Me.colTipoRelacion.Visible = True
        Me.colTipoRelacion.VisibleIndex = 3
        Me.colNombreMovimiento.FieldName = "NombreMovimiento"
        Me.colNombreMovimiento.Name = "colNombreMovimiento"
        Me.colNombreMovimiento.Visible = True
        Me.colNombreMovimiento.VisibleIndex = 4
        Me.colImporte.FieldName = "Importe"
        Me.colImporte.Name = "colImporte"
        Me.colImporte.Visible = True
        Me.colImporte.VisibleIndex = 5
        '
        'GridControl3
        '
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDRelacionCheckIn, Me.colIDEvento2, Me.colIDCheckIn, Me.colFechaCheckIn, Me.colFechaCheckOut, Me.colHabitaciones, Me.colHuesped, Me.colCobrado, Me.colHabitacionesDetalle})
        Me.GridView3.GridControl = Me.GridControl3
        Me.colIDRelacionCheckIn.FieldName = "IDRelacionCheckIn"
        Me.colIDRelacionCheckIn.Name = "colIDRelacionCheckIn"
        Me.colIDRelacionCheckIn.Visible = True
        Me.colIDRelacionCheckIn.VisibleIndex = 0
        Me.colIDEvento2.FieldName = "IDEvento2"
        Me.colIDEvento2.Name = "colIDEvento2"
        Me.colIDEvento2.Visible = True
        Me.colIDEvento2.VisibleIndex = 1
        Me.colIDCheckIn.FieldName = "IDCheckIn"
        Me.colIDCheckIn.Name = "colIDCheckIn"
        Me.colIDCheckIn.Visible = True
        Me.colIDCheckIn.VisibleIndex = 2
        Me.colFechaCheckIn.FieldName = "FechaCheckIn"
        Me.colFechaCheckIn.Name = "colFechaCheckIn"
        Me.colFechaCheckIn.Visible = True
        Me.colFechaCheckIn.VisibleIndex = 3
        Me.colFechaCheckOut.FieldName = "FechaCheckOut"
        Me.colFechaCheckOut.Name = "colFechaCheckOut"
        Me.colFechaCheckOut.Visible = True
        Me.colFechaCheckOut.VisibleIndex = 4
        Me.colHabitaciones.FieldName = "Habitaciones"
        Me.colHabitaciones.Name = "colHabitaciones"
        Me.colHabitaciones.Visible = True
        Me.colHabitaciones.VisibleIndex = 5
        Me.colHuesped.FieldName = "Huesped"
        Me.colHuesped.Name = "colHuesped"
        Me.colHuesped.Visible = True
        Me.colHuesped.VisibleIndex = 6
        Me.colCobrado.FieldName = "Cobrado"
        Me.colCobrado.Name = "colCobrado"
        Me.colCobrado.Visible = True
        Me.colCobrado.VisibleIndex = 7
        Me.colHabitacionesDetalle.FieldName = "HabitacionesDetalle"
        Me.colHabitacionesDetalle.Name = "colHabitacionesDetalle"
        Me.colHabitacionesDetalle.Visible = True
        Me.colHabitacionesDetalle.VisibleIndex = 8
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        '
        'IDEventoTextEdit
        '
        Me.IDEventoTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.IDEventoTextEdit.Name = "IDEventoTextEdit"
        '
        'NombreClienteTextEdit
        '
        Me.NombreClienteTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.NombreClienteTextEdit.Name = "NombreClienteTextEdit"
        '
        'NombreResponsableTextEdit
        '
        Me.NombreResponsableTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.NombreResponsableTextEdit.Name = "NombreResponsableTextEdit"
        '
        'TelefonoTextEdit
        '
        Me.TelefonoTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.TelefonoTextEdit.Name = "TelefonoTextEdit"
        '
        'emailTextEdit
        '
        Me.emailTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.emailTextEdit.Name = "emailTextEdit"
        '
        'DescripcionMemoEdit
        '
        Me.DescripcionMemoEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.DescripcionMemoEdit.Name = "DescripcionMemoEdit"
        '
        'IDClienteButtonEdit
        '
        Me.IDClienteButtonEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.IDClienteButtonEdit.Name = "IDClienteButtonEdit"
        '
        'TipoEventoComboBoxEdit
        '
        Me.TipoEventoComboBoxEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.TipoEventoComboBoxEdit.Name = "TipoEventoComboBoxEdit"
        '
        'EstatusComboBoxEdit
        '
        Me.EstatusComboBoxEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.EstatusComboBoxEdit.Name = "EstatusComboBoxEdit"
        '
        'FechaEstimadaDateEdit
        '
        Me.FechaEstimadaDateEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.FechaEstimadaDateEdit.Name = "FechaEstimadaDateEdit"
        '
        'PersonasTextEdit
        '
        Me.PersonasTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.PersonasTextEdit.Name = "PersonasTextEdit"
        '
        'MontajeMemoEdit
        '
        Me.MontajeMemoEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.MontajeMemoEdit.Name = "MontajeMemoEdit"
        '
        'DataLayoutControl2
        '
        Me.DataLayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl2.Name = "DataLayoutControl2"
        '
        'IDEventoCronogramaTextEdit
        '
        Me.IDEventoCronogramaTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.IDEventoCronogramaTextEdit.Name = "IDEventoCronogramaTextEdit"
        '
        'TextEdit1
        '
        Me.TextEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextEdit1.Name = "TextEdit1"
        '
        'DesdeDateEdit
        '
        Me.DesdeDateEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.DesdeDateEdit.Name = "DesdeDateEdit"
        '
        'HastaDateEdit
        '
        Me.HastaDateEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.HastaDateEdit.Name = "HastaDateEdit"
        '
        'ObservacionesAmaLlavesMemoEdit
        '
        Me.ObservacionesAmaLlavesMemoEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.ObservacionesAmaLlavesMemoEdit.Name = "ObservacionesAmaLlavesMemoEdit"
        '
        'ObservacionesRecepcionMemoEdit
        '
        Me.ObservacionesRecepcionMemoEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.ObservacionesRecepcionMemoEdit.Name = "ObservacionesRecepcionMemoEdit"
        '
        'ObservacionesSeguridadMemoEdit
        '
        Me.ObservacionesSeguridadMemoEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.ObservacionesSeguridadMemoEdit.Name = "ObservacionesSeguridadMemoEdit"
        '
        'ObservacionesCocinaMemoEdit
        '
        Me.ObservacionesCocinaMemoEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.ObservacionesCocinaMemoEdit.Name = "ObservacionesCocinaMemoEdit"
        '
        'ObservacionesMantenimientoMemoEdit
        '
        Me.ObservacionesMantenimientoMemoEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.ObservacionesMantenimientoMemoEdit.Name = "ObservacionesMantenimientoMemoEdit"
        '
        'ObservacionesSistemasMemoEdit
        '
        Me.ObservacionesSistemasMemoEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.ObservacionesSistemasMemoEdit.Name = "ObservacionesSistemasMemoEdit"
        '
        'ObservacionesCapitanMemoEdit
        '
        Me.ObservacionesCapitanMemoEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.ObservacionesCapitanMemoEdit.Name = "ObservacionesCapitanMemoEdit"
        '
        'CostoSalonTextEdit
        '
        Me.CostoSalonTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.CostoSalonTextEdit.Name = "CostoSalonTextEdit"
        '
        'PersonasEdit
        '
        Me.PersonasEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.PersonasEdit.Name = "PersonasEdit"
        '
        'CostoPersonaTextEdit
        '
        Me.CostoPersonaTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.CostoPersonaTextEdit.Name = "CostoPersonaTextEdit"
        '
        'CostoExtraTextEdit
        '
        Me.CostoExtraTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.CostoExtraTextEdit.Name = "CostoExtraTextEdit"
        '
        'MemoEdit1
        '
        Me.MemoEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.MemoEdit1.Name = "MemoEdit1"
        '
        'ObservacionesGeneralMemoEdit
        '
        Me.ObservacionesGeneralMemoEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.ObservacionesGeneralMemoEdit.Name = "ObservacionesGeneralMemoEdit"
        '
        'IDSalonLookUpEdit
        '
        Me.IDSalonLookUpEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.IDSalonLookUpEdit.Name = "IDSalonLookUpEdit"
        '
        'DataNavigator1
        '
        Me.DataNavigator1.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataNavigator1.Name = "DataNavigator1"
        '
        'TotalEdit
        '
        Me.TotalEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.TotalEdit.Name = "TotalEdit"
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl3.Height = 150
        Me.DataLayoutControl1.Controls.Add(Me.IDEventoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NombreClienteTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NombreResponsableTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TelefonoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.emailTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.DescripcionMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDClienteButtonEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TipoEventoComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.EstatusComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaEstimadaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PersonasTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.MontajeMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDEventoCronogramaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.DesdeDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.HastaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ObservacionesAmaLlavesMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ObservacionesRecepcionMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ObservacionesSeguridadMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ObservacionesCocinaMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ObservacionesMantenimientoMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ObservacionesSistemasMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ObservacionesCapitanMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CostoSalonTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PersonasEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CostoPersonaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CostoExtraTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.MemoEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.ObservacionesGeneralMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDSalonLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.DataNavigator1)
        Me.DataLayoutControl1.Controls.Add(Me.TotalEdit)
        '
        'EventManagementForm
        '
        Me.ClientSize = New System.Drawing.Size(1200, 720)
        Me.DataLayoutControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.DataLayoutControl2.Width = 300
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.DataLayoutControl1.Width = 300
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.DataLayoutControl2)
        Me.Controls.Add(Me.DataLayoutControl1)
        Me.Controls.Add(Me.GridControl3)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "EventManagementForm"
        Me.Text = "EventManagementForm"
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents DS_Eventos As ElraDor.DS_Eventos
    Friend WithEvents EVEEventosInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IDEventoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NombreClienteTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NombreResponsableTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TelefonoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents emailTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DescripcionMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents IDClienteButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents TipoEventoComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDEvento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDescripcion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDCliente As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTipoEvento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForNombreCliente As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNombreResponsable As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTelefono As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForemail As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents EVEEventosInfoCronogramaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EVESalonesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents EVERelacionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDRelacionDocumentos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDEvento1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoRelacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EstatusComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents FechaEstimadaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents PersonasTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MontajeMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents ItemForEstatus As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaEstimada As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPersonas As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForMontaje As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView

    Friend WithEvents EVERelacionesCheckInBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDRelacionCheckIn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDEvento2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCheckIn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaCheckIn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaCheckOut As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHabitaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHuesped As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarListItem1 As DevExpress.XtraBars.BarListItem
    Friend WithEvents colCobrado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colHabitacionesDetalle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl3 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents DataLayoutControl2 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents IDEventoCronogramaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DesdeDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents HastaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ObservacionesAmaLlavesMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents ObservacionesRecepcionMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents ObservacionesSeguridadMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents ObservacionesCocinaMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents ObservacionesMantenimientoMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents ObservacionesSistemasMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents ObservacionesCapitanMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents CostoSalonTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PersonasEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CostoPersonaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CostoExtraTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents ObservacionesGeneralMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents IDSalonLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents ItemForIDEventoCronograma As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDSalon As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDesde As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForHasta As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForObservacionesAmaLlaves As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForObservacionesSeguridad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForObservacionesCocina As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForObservacionesMantenimiento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForObservacionesSistemas As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCostoPersona As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCostoExtra As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForObservacionesGeneral As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForObservacionesCapitan As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForObservacionesRecepcion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCostoSalon As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DataNavigator1 As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents TotalEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
End Class
End Namespace
