Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ProductPromotionsForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Compras_ReportesDS As ElraDor.Compras_ReportesDS
    Friend WithEvents ProductosPromocionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colReferencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProducto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaPromocion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDesde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHasta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidadAdicional As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescuentoAdicional As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioAdicional As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumeroAutorizacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaAprobado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAprobadoPor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoPromo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinimoCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinimoMonto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDPromo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents colIgnorarMesAño As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PrecioProductoLbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colDomingo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJueves As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLunes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMartes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMiercoles As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSabado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colViernes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PrecioFinalDescuentoLbl As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
