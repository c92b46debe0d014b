Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class SalesForm2
Inherits DevExpress.XtraBars.Ribbon.RibbonForm

<System.Diagnostics.DebuggerNonUserCode()>
Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing AndAlso components IsNot Nothing Then
        components.Dispose()
    End If
    MyBase.Dispose(disposing)
End Sub

Private components As System.ComponentModel.IContainer

<System.Diagnostics.DebuggerStepThrough()>
Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
    Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
    Me.LastIDLbl = New DevExpress.XtraBars.BarStaticItem()
    '
    'RibbonControl1
    '
    Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.LastIDLbl})
    Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
    '
    'LastIDLbl
    '
    Me.LastIDLbl.Caption = "LastIDLbl"
    '
    'RibbonStatusBar1
    '
    Me.RibbonStatusBar1.ItemLinks.Add(Me.LastIDLbl)
    Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
    '
    'SalesForm2
    '
    Me.ClientSize = New System.Drawing.Size(900, 560)
    Me.Controls.Add(Me.RibbonStatusBar1)
    Me.Controls.Add(Me.RibbonControl1)
    Me.Ribbon = Me.RibbonControl1
    Me.StatusBar = Me.RibbonStatusBar1
    Me.Name = "SalesForm2"
    Me.Text = "SalesForm2"
End Sub

#Region "Variables"
Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
Friend WithEvents ClienteRFC As DevExpress.XtraEditors.TextEdit
Friend WithEvents ClienteName As DevExpress.XtraEditors.TextEdit
Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
Friend WithEvents TotalLbl As DevExpress.XtraEditors.LabelControl
Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
Friend WithEvents IVALbl As DevExpress.XtraEditors.LabelControl
Friend WithEvents SubTotalLbl As DevExpress.XtraEditors.LabelControl
Friend WithEvents DescuntoLbl As DevExpress.XtraEditors.LabelControl
Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
Friend WithEvents InfoAdicionalBindingSource As System.Windows.Forms.BindingSource
Friend WithEvents CamposPersonalizadosBindingSource As System.Windows.Forms.BindingSource
Friend WithEvents CargaAsync2 As System.ComponentModel.BackgroundWorker
Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
Friend WithEvents colIDCampo As DevExpress.XtraGrid.Columns.GridColumn
Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
Friend WithEvents colValor1 As DevExpress.XtraGrid.Columns.GridColumn
Friend WithEvents colIDInfo As DevExpress.XtraGrid.Columns.GridColumn
Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
Friend WithEvents DetalleComprasBindingSource As System.Windows.Forms.BindingSource
Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
Friend WithEvents colID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colIDProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colCantidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colPrecioVenta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colTasaIVA As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colDescuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colMerma As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colTipoMovimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colTIEPS As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colImporteTotal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colTipoCambio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colMoneda As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colConceptoAdic As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colImporteVenta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colImporteVentaTotal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colLote As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colLoteRef As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colLoteExistencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colFecha As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colFechaCaducidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colNumSuc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colArea As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colEstado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colAlmacen As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents NombreProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colPrecio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colFactor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colNumeroSerie As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colNumeroParte As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colPorcDescuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colU_ID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colImporteVentaIVA As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colImporteVentaConDescuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colNValor1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colNValor2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colNValor3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colImpuesto1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colImpuesto2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colImpuesto3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colClass1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colClass2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colIVA As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colConfirmadoPor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colValidadoPor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colObservaciones As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colTasaIEPS As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colIEPS As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colRetencionIVA As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colRetencionISR As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colSQLQuery As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colIDRef As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
Friend WithEvents ButtonEdit1 As DevExpress.XtraEditors.ButtonEdit
Friend WithEvents UsuarioLabel As DevExpress.XtraBars.BarStaticItem
Friend WithEvents TextEdit4 As DevExpress.XtraEditors.TextEdit
Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
Friend WithEvents DocumentosBindingSource As System.Windows.Forms.BindingSource
Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
Friend WithEvents CargaAsync As System.ComponentModel.BackgroundWorker
Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents MiProgressBar As DevExpress.XtraBars.BarEditItem
Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
Friend WithEvents ProductosBindingSource As System.Windows.Forms.BindingSource
Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
Friend WithEvents MsgLbl As DevExpress.XtraEditors.LabelControl
Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
Friend WithEvents TiposMovimientoBindingSource As System.Windows.Forms.BindingSource
Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents Hora As DevExpress.XtraBars.BarStaticItem
Friend WithEvents Timer1 As System.Windows.Forms.Timer
Friend WithEvents colPromo_Descuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colPromo_Comision As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colPromo_Precio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents NombreEdit As DevExpress.XtraEditors.TextEdit
Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents NumSucLookup As DevExpress.XtraEditors.LookUpEdit
Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
Friend WithEvents SucursalesBindingSource As System.Windows.Forms.BindingSource
Friend WithEvents colGrupo As DevExpress.XtraGrid.Columns.GridColumn
Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
Friend WithEvents SYSAVIA As MbDataSet
Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
Friend WithEvents Catalogos1BindingSource As System.Windows.Forms.BindingSource
Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
Friend WithEvents BarButtonItem26 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem27 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents RibbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
Friend WithEvents BarButtonItem28 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
Friend WithEvents DockPanel4 As DevExpress.XtraBars.Docking.DockPanel
Friend WithEvents DockPanel4_Container As DevExpress.XtraBars.Docking.ControlContainer
Friend WithEvents DockPanel5 As DevExpress.XtraBars.Docking.DockPanel
Friend WithEvents DockPanel5_Container As DevExpress.XtraBars.Docking.ControlContainer
Friend WithEvents BarButtonItem30 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents RibbonGalleryBarItem1 As DevExpress.XtraBars.RibbonGalleryBarItem
Friend WithEvents RibbonPageGroup12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
Friend WithEvents LastIDLbl As DevExpress.XtraBars.BarStaticItem
Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents RibbonPage5 As DevExpress.XtraBars.Ribbon.RibbonPage
Friend WithEvents RibbonPageGroup13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
Friend WithEvents BarButtonItem29 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
Friend WithEvents DockPanel6 As DevExpress.XtraBars.Docking.DockPanel
Friend WithEvents DockPanel6_Container As DevExpress.XtraBars.Docking.ControlContainer
Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
Friend WithEvents GridEstadisticas As DevExpress.XtraGrid.GridControl
Friend WithEvents ViewEstadisticas As DevExpress.XtraGrid.Views.Grid.GridView
Friend WithEvents BarButtonItem31 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem32 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem33 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents RibbonPage6 As DevExpress.XtraBars.Ribbon.RibbonPage
Friend WithEvents RibbonPageGroup14 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
Friend WithEvents PrecioNetoBtn As DevExpress.XtraBars.BarButtonItem
Friend WithEvents panelContainer3 As DevExpress.XtraBars.Docking.DockPanel
Friend WithEvents DockPanel7 As DevExpress.XtraBars.Docking.DockPanel
Friend WithEvents DockPanel7_Container As DevExpress.XtraBars.Docking.ControlContainer
Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
Friend WithEvents USDTotal As DevExpress.XtraEditors.TextEdit
Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
Friend WithEvents EURTotal As DevExpress.XtraEditors.TextEdit
Friend WithEvents CADTotal As DevExpress.XtraEditors.TextEdit
Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
Friend WithEvents CargaCobroDSAsync As System.ComponentModel.BackgroundWorker
Friend WithEvents colValor11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colValor2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colValor3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colValor4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents colValor5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents BarButtonItem34 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents RibbonPageGroup15 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
Friend WithEvents BarButtonItem35 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents RibbonPage8 As DevExpress.XtraBars.Ribbon.RibbonPage
Friend WithEvents RibbonPageGroup16 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
Friend WithEvents BarButtonItem36 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents RibbonPageGroup17 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
Friend WithEvents BarButtonItem37 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem38 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem39 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents RibbonPage10 As DevExpress.XtraBars.Ribbon.RibbonPage
Friend WithEvents RibbonPageGroup19 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
Friend WithEvents RibbonPageGroup20 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
Friend WithEvents RibbonPageGroup22 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
Friend WithEvents RibbonPageGroup21 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
Friend WithEvents BarButtonItem41 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents RibbonPageGroup23 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
Friend WithEvents BarButtonItem42 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents OfflineStatusLabel As DevExpress.XtraBars.BarStaticItem
Friend WithEvents BarButtonItem44 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem45 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents panelContainer2 As DevExpress.XtraBars.Docking.DockPanel
Friend WithEvents panelContainer4 As DevExpress.XtraBars.Docking.DockPanel
Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
Friend WithEvents BasculaLbl As DevExpress.XtraBars.BarStaticItem
Friend WithEvents BarButtonItem43 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem46 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem40 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem47 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents IniciarEscaneoBtn As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem48 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
Friend WithEvents BarButtonItem49 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem50 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents TimeoutOffline As System.Windows.Forms.Timer
Friend WithEvents FarmaciasPage As DevExpress.XtraBars.Ribbon.RibbonPage
Friend WithEvents Farmacias_Grupo01 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
Friend WithEvents BarButtonItem51 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents colSeparador1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
Friend WithEvents BarButtonItem52 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem53 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem54 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem55 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents MenuRapidoPanel As DevExpress.XtraBars.Docking.DockPanel
Friend WithEvents DockPanel8_Container As DevExpress.XtraBars.Docking.ControlContainer
Friend WithEvents CategoriasBindingSource As System.Windows.Forms.BindingSource
Friend WithEvents GruposBindingSource As System.Windows.Forms.BindingSource
Friend WithEvents GridGrupos As DevExpress.XtraGrid.GridControl
Friend WithEvents GridViewGrupos As DevExpress.XtraGrid.Views.Tile.TileView
Friend WithEvents colGrupo1 As DevExpress.XtraGrid.Columns.TileViewColumn
Friend WithEvents GridCategorias As DevExpress.XtraGrid.GridControl
Friend WithEvents GridViewCatagorias As DevExpress.XtraGrid.Views.Tile.TileView
Friend WithEvents colCategoria11 As DevExpress.XtraGrid.Columns.TileViewColumn
Friend WithEvents GridProductos As DevExpress.XtraGrid.GridControl
Friend WithEvents GridViewProductos As DevExpress.XtraGrid.Views.Tile.TileView
Friend WithEvents colNombreProducto As DevExpress.XtraGrid.Columns.TileViewColumn
Friend WithEvents TileViewColumn1 As DevExpress.XtraGrid.Columns.TileViewColumn
Friend WithEvents ProductosMenuRapidoBinding As System.Windows.Forms.BindingSource
Friend WithEvents hideContainerLeft As DevExpress.XtraBars.Docking.AutoHideContainer
Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
Friend WithEvents MenuRapido_PreguntarConcepto As DevExpress.XtraEditors.CheckEdit
Friend WithEvents MenuRapido_PreguntarCantidad As DevExpress.XtraEditors.CheckEdit
Friend WithEvents BarButtonItem56 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem57 As DevExpress.XtraBars.BarButtonItem
Friend WithEvents BarButtonItem58 As DevExpress.XtraBars.BarButtonItem
#End Region

End Class
End Namespace
