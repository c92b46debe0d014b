Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel

Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FarmGroupPricingForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Private components As System.ComponentModel.IContainer
    Friend WithEvents DockManager1 As DockManager
    Friend WithEvents DockPanel2 As DockPanel
    Friend WithEvents DockPanel2_Container As ControlContainer
    Friend WithEvents GridControl1 As GridControl
    Friend WithEvents GridView1 As GridView
    Friend WithEvents DSFarm As Global.ElraDor.DSFarm
    Friend WithEvents colIDGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDLinea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDSal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDForma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDGramaje As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDGobernador As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClaveGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPrecioVenta1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioPublico As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioPublicoNuevo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem3 As BarButtonItem
    Friend WithEvents colPrecioPublicoNuevoFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FARMGruposBindingSource As BindingSource
    Friend WithEvents DockPanel1 As DockPanel
    Friend WithEvents DockPanel1_Container As ControlContainer
    Friend WithEvents BarButtonItem4 As BarButtonItem
    Friend WithEvents BarButtonItem5 As BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridControl2 As GridControl
    Friend WithEvents GridView2 As GridView
    Friend WithEvents FARMGruposProgramacionPreciosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDGrupoPrecio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDGrupo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaAplicacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioVenta1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaProgramacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComentario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrigen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioPublicoNuevo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioPublico1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioComentario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioOrigen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClaveGrupo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreGrupo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As BarManager
    Friend WithEvents Bar2 As Bar
    Friend WithEvents BarButtonItem7 As BarButtonItem
    Friend WithEvents barDockControlTop As BarDockControl
    Friend WithEvents barDockControlBottom As BarDockControl
    Friend WithEvents barDockControlLeft As BarDockControl
    Friend WithEvents barDockControlRight As BarDockControl
    Friend WithEvents Status As BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTagData As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
