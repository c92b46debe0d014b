Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PromoGlobalesForm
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

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents Reportes As ElraDor.Reportes
    Friend WithEvents ProductosPromocionesGlobalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colIDPromoGlobal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombrePromo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDesde As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colHasta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoPromo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colProgramaCliente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCondicionIDTipoProd As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCondicionTipoMovimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCondicionNumSuc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCondicionIDUser As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCondicionIDProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCondicionCantidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCondicionImporteVentaTotal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCondicionContraseña As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colProductoDirecto_Precio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colProductoDirecto_Descuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCombo1_IDProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCombo1_Cantidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCombo1_Descuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCombo1_PrecioUnitario As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCombo2_IDProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCombo2_Descuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCombo2_Cantidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCombo2_PrecioUnitario As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colCondicionNumeroSerie As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRequeridoPrevioIDProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRequeridoPrevioIDTipoProd As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCondicionTipoProdCategoria1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCondicionTipoProdCategoria2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRequeridoPrevioDiaSemana As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colCondicionHora As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents IDPromoGlobalTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NombrePromoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DesdeDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents HastaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDPromoGlobal As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNombrePromo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForProductoDirecto_Precio As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForProductoDirecto_Descuento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCondicionNumeroSerie As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRequeridoPrevioIDProducto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRequeridoPrevioIDTipoProd As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCondicionTipoProdCategoria1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCondicionTipoProdCategoria2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCondicionHora As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRequeridoPrevioLunes As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRequeridoPrevioMartes As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRequeridoPrevioMiercoles As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRequeridoPrevioJueves As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRequeridoPrevioViernes As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRequeridoPrevioSabado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRequeridoPrevioDomingo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForDesde As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForHasta As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForCondicionIDTipoProd As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCondicionTipoMovimiento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCondicionNumSuc As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCondicionIDUser As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCondicionCantidad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCondicionImporteVentaTotal As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCondicionContraseña As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCondicionIDProducto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTipoPromo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents TipoPromoComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CondicionHoraComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ProductosPromocionesGlobalesDetalleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDPromoGlobal_Detalle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDPromoGlobal1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProducto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioVenta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents CapturarNetoSwich As DevExpress.XtraBars.BarToggleSwitchItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colPrecioPublico As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescuento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RequeridoPrevioLunesCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RequeridoPrevioMartesCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RequeridoPrevioMiercolesCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RequeridoPrevioJuevesCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RequeridoPrevioViernesCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RequeridoPrevioSabadoCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RequeridoPrevioDomingoCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents CondicionIDTipoProdButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CondicionTipoMovimientoButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CondicionNumSucButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CondicionIDUserButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CondicionIDProductoButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CondicionCantidadButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CondicionImporteVentaTotalButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CondicionContraseñaButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CondicionNumeroSerieButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents RequeridoPrevioIDProductoButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents RequeridoPrevioIDTipoProdButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CondicionTipoProdCategoria1ButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CondicionTipoProdCategoria2ButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents ProductoDirecto_PrecioButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents ProductoDirecto_DescuentoButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents ItemForIDGrupo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents CondicionLoteTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CondicionFechaCaducidadDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ConficionFechaCaducidadMenorDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ItemForCondicionLote As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCondicionFechaCaducidad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForConficionFechaCaducidadMenor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents IDGrupoButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents colCantidadAplicada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidadAutorizada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
