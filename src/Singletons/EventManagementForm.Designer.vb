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
