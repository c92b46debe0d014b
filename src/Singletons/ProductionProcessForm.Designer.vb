Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProductionProcessForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents TreeList1 As DevExpress.XtraTreeList.TreeList
    Friend WithEvents DSProduccion As ElraDor.DSProduccion
    Friend WithEvents ProduccionPROCESOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colCodigoProceso As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNombreProceso As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNombreCorto As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDescripcion As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colIDProducto As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colClasificacion As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ProduccionPROCESOSPRODUCTOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDMaterial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProceso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProducto1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoMaterial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colCantidadRequerida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents ProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colLineaProduccion As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHorasProduccion As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colMinutosInicio As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colMinutosFinalizacion As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colMinutosMuertos As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colArea As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colIDProceso1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colIDProcesoParent As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents treeListBand1 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand2 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand3 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand4 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ProduccionPROCESOSMAQUINASBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDMaquina As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCentroMaquinas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProceso2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinutosEjecucion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinutosEspera As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinutosMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPorcRechazo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemLookUpEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
End Class
End Namespace
