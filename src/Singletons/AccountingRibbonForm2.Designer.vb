Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AccountingRibbonForm2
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
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DesdeEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents HastaEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents FondoEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TELLAZA As ElraDor.TELLAZA
    Friend WithEvents CHEQUESBindingSource As BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colIDCheque As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumSuc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colConcepto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBeneficiario As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporte As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaBancaria As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoMovimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumeroCheque As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaFirmado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCategoria1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCategoria2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoCambio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMoneda As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPolNum As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaCobrado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNoContabilizado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colU_ID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumeroChequeInt As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMetodoPago As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colParcialidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreatedTime As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTemp_IDDocs As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFirmadoPor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrint As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSeleccionadoX As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBancoDestino As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaBancariaDestino As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDChequeConcentradora As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDDocumentoBach As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteDepositar As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTC_Nombre As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTC_Banco As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTC_Numero As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTC_CCV As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTC_PlazoMSI As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTC_Telefono As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTC_IdentificacionCli As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPesosRecibidos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colUSDRecibidos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCADRecibidos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEURORecibidos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents SaldoInicialCol As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents CargoCol As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents AbonoCol As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents SaldoFinalCol As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaAutorizado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAutorizadoPor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents StandaloneBarDockControl3 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BancosBindingSource As BindingSource
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents SubtotalEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents PartidaEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ProductoEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ActivoFijoEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ObraEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TotalEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents IVAEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents StandaloneBarDockControl4 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar4 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SYSAVIA1 As ElraDor.MbDataSet
    Friend WithEvents CantidadEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DescuentoEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ObservacionesEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ProductosBindingSource As BindingSource
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DetalleComprasBindingSource As BindingSource
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProducto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreTipoProd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporteCostoTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TasaIVAEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DocumentosBindingSource As BindingSource
    Friend WithEvents DocumentosTableAdapter As TiposMovimientoTableAdapter
    Friend WithEvents colIDDocumento1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaVencimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PrecioEdit As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colDescuentoAplicado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreatedBy1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colConcepto1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colPorComprobar As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValidado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colReintegrado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
End Class
End Namespace
