Imports DevExpress.BonusSkins
Imports DevExpress.Dashboard
Imports DevExpress.XtraBars
Imports DevExpress.XtraDataLayout
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraLayout
Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AuctionEditorForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Me.components IsNot Nothing Then
            Me.components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As Ribbon.RibbonStatusBar
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DSFarm As ElraDor.DSFarm
    Friend WithEvents FARMProveedoresAsignacionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDAsignacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioFinal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDias As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FARMSubastasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents IDSubastaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaInicioDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaFinDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents IDGrupoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CantidadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDClienteTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PrecioPactadoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CaducidadDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaEntregaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Nuevo_NombreTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Nuevo_PrecioTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PrecioVentaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EstadoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDSubasta As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaInicio As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDGrupo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCantidad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDPresentacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDCliente As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPrecioPactado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCaducidad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForComentario As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaEntrega As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIndicacionAlmacen As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIndicacionesOtras As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNuevo_Nombre As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNuevo_IDPresentacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNuevo_Precio As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPrecioVenta As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEstado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaFin As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ComentarioMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents IndicacionAlmacenMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents IndicacionesOtrasMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Bar4 As DevExpress.XtraBars.Bar
    Friend WithEvents StandaloneBarDockControl4 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem8 As BarButtonItem
    Friend WithEvents BarButtonItem10 As BarButtonItem
    Friend WithEvents RibbonPage2 As Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As Ribbon.RibbonPageGroup
    Friend WithEvents colGrupoComercial As GridColumn
    Friend WithEvents coDiasEntrega As GridColumn
    Friend WithEvents colSeleccionado As GridColumn
    Friend WithEvents IDDocumentoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForIDDocumento As LayoutControlItem
    Friend WithEvents BarButtonItem13 As BarButtonItem
    Friend WithEvents NumSucLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ItemForNumSuc As LayoutControlItem
    Friend WithEvents SucursalesBindingSource As Windows.Forms.BindingSource
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarButtonItem16 As BarButtonItem
    Friend WithEvents FechaVencimientoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ItemForFechaVencimiento As LayoutControlItem
    Friend WithEvents IDPresentacionLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ItemForPresentacion As LayoutControlItem
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem5 As LayoutControlItem
    Friend WithEvents BarButtonItem17 As BarButtonItem
    Friend WithEvents RibbonPageGroup5 As Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem18 As BarButtonItem
    Friend WithEvents BarButtonItem19 As BarButtonItem
    Friend WithEvents DockPanel4 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DockPanel5 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel5_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LoadDataInfoGrupoWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents panelContainer1 As Docking.DockPanel
    Friend WithEvents BarButtonItem4 As BarButtonItem
    Friend WithEvents RibbonPageGroup6 As Ribbon.RibbonPageGroup
    Friend WithEvents PaquetesRequeridosTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents UnidadesPaqueteTxt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem6 As LayoutControlItem
    Friend WithEvents LayoutControlItem7 As LayoutControlItem
    Friend WithEvents LayoutControlGroup7 As LayoutControlGroup
    Friend WithEvents DockPanel6 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel6_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDSubasta As GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents panelContainer2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TiposPresentacionesBindingSource As Windows.Forms.BindingSource
    Friend WithEvents Nuevo_IDPresentacionComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents PresentacionComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Nuevo_PresentacionComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ItemForNuevo_Presentacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PromoPaqueteLbl As SimpleLabelItem
    Friend WithEvents GridView2 As AdvBandedGridView
    Friend WithEvents colIDDocumento1 As BandedGridColumn
    Friend WithEvents colID As BandedGridColumn
    Friend WithEvents colIDProducto As BandedGridColumn
    Friend WithEvents colNombreProducto As BandedGridColumn
    Friend WithEvents colNombreCliente1 As BandedGridColumn
    Friend WithEvents colTasaIVA As BandedGridColumn
    Friend WithEvents colTIEPS As BandedGridColumn
    Friend WithEvents colTipoCambio As BandedGridColumn
    Friend WithEvents colConceptoAdic As BandedGridColumn
    Friend WithEvents BandedGridColumn2 As BandedGridColumn
    Friend WithEvents colEstadoOrden1 As BandedGridColumn
    Friend WithEvents colEstatusFactura1 As BandedGridColumn
    Friend WithEvents colEstatusRecepcion1 As BandedGridColumn
    Friend WithEvents BandedGridColumn3 As BandedGridColumn
    Friend WithEvents BandedGridColumn4 As BandedGridColumn
    Friend WithEvents colDiferenciaCantidad As BandedGridColumn
    Friend WithEvents colCantidadRecepcionada As BandedGridColumn
    Friend WithEvents colPrecioCosto As BandedGridColumn
    Friend WithEvents colPrecioFactura As BandedGridColumn
    Friend WithEvents colDiferenciaPrecio As BandedGridColumn
    Friend WithEvents colDescuento As BandedGridColumn
    Friend WithEvents colImporteCostoTotal As BandedGridColumn
    Friend WithEvents colMoneda As BandedGridColumn
    Friend WithEvents colEstadoRecepcion As BandedGridColumn
    Friend WithEvents colPorcFactura1 As BandedGridColumn
    Friend WithEvents colPorcRecepcionado1 As BandedGridColumn
    Friend WithEvents colPorcCumplimiento1 As BandedGridColumn
    Friend WithEvents colEstado1 As BandedGridColumn
    Friend WithEvents TagEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem4 As LayoutControlItem
    Friend WithEvents BarButtonItem6 As BarButtonItem
    Friend WithEvents colFechaDocumento As BandedGridColumn
    Friend WithEvents GridBand5 As GridBand
    Friend WithEvents colProcesoActual As BandedGridColumn
    Friend WithEvents gridBand12 As GridBand
    Friend WithEvents GridBand6 As GridBand
    Friend WithEvents GridBand7 As GridBand
    Friend WithEvents GridBand8 As GridBand
    Friend WithEvents GridBand9 As GridBand
    Friend WithEvents gridBand11 As GridBand
    Friend WithEvents TextEdit5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem8 As LayoutControlItem
    Friend WithEvents BarButtonItem7 As BarButtonItem
    Friend WithEvents BarButtonItem20 As BarButtonItem
    Friend WithEvents BarButtonItem21 As BarButtonItem
    Friend WithEvents BarButtonItem22 As BarButtonItem
    Friend WithEvents RibbonPage3 As Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup7 As Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem12 As BarButtonItem
    Friend WithEvents colAsignado As GridColumn
    Friend WithEvents ResumenActivosLbl As BarStaticItem
    Friend WithEvents colTotal As GridColumn
    Friend WithEvents BarButtonItem14 As BarButtonItem
End Class
End Namespace
