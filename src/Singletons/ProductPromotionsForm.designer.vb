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

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Compras_ReportesDS = New ElraDor.Compras_ReportesDS()
        Me.ProductosPromocionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colReferencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaPromocion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDesde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHasta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidadAdicional = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescuentoAdicional = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioAdicional = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumeroAutorizacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaAprobado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAprobadoPor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoPromo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMinimoCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMinimoMonto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDPromo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.colIgnorarMesAño = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PrecioProductoLbl = New DevExpress.XtraEditors.LabelControl()
        Me.colDomingo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJueves = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLunes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMartes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMiercoles = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSabado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colViernes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PrecioFinalDescuentoLbl = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        '
        'Compras_ReportesDS
        '
        Me.Compras_ReportesDS.DataSetName = "Compras_ReportesDS"
        Me.Compras_ReportesDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductosPromocionesBindingSource
        '
        Me.ProductosPromocionesBindingSource.DataMember = "Productos_Promociones"
        Me.ProductosPromocionesBindingSource.DataSource = Me.Compras_ReportesDS
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEdit1, Me.RepositoryItemDateEdit2})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ProductosPromocionesBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colReferencia, Me.colIDProducto, Me.colFechaPromocion, Me.colDesde, Me.colHasta, Me.colCantidadAdicional, Me.colDescuentoAdicional, Me.colPrecioAdicional, Me.colCreatedBy, Me.colCreatedTime, Me.colNumeroAutorizacion, Me.colFechaAprobado, Me.colAprobadoPor, Me.colDescripcion, Me.colTipoPromo, Me.colMinimoCantidad, Me.colMinimoMonto, Me.colIDPromo, Me.colIgnorarMesAño, Me.colDomingo, Me.colJueves, Me.colLunes, Me.colMartes, Me.colMiercoles, Me.colSabado, Me.colViernes})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colReferencia.FieldName = "Referencia"
        Me.colReferencia.VisibleIndex = 0
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.VisibleIndex = 1
        Me.colFechaPromocion.FieldName = "FechaPromocion"
        Me.colFechaPromocion.VisibleIndex = 2
        Me.colDesde.FieldName = "Desde"
        Me.colDesde.VisibleIndex = 3
        Me.colHasta.FieldName = "Hasta"
        Me.colHasta.VisibleIndex = 4
        Me.colCantidadAdicional.FieldName = "CantidadAdicional"
        Me.colCantidadAdicional.VisibleIndex = 5
        Me.colDescuentoAdicional.FieldName = "DescuentoAdicional"
        Me.colDescuentoAdicional.VisibleIndex = 6
        Me.colPrecioAdicional.FieldName = "PrecioAdicional"
        Me.colPrecioAdicional.VisibleIndex = 7
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.VisibleIndex = 8
        Me.colCreatedTime.FieldName = "CreatedTime"
        Me.colCreatedTime.VisibleIndex = 9
        Me.colNumeroAutorizacion.FieldName = "NumeroAutorizacion"
        Me.colNumeroAutorizacion.VisibleIndex = 10
        Me.colFechaAprobado.FieldName = "FechaAprobado"
        Me.colFechaAprobado.VisibleIndex = 11
        Me.colAprobadoPor.FieldName = "AprobadoPor"
        Me.colAprobadoPor.VisibleIndex = 12
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.VisibleIndex = 13
        Me.colTipoPromo.FieldName = "TipoPromo"
        Me.colTipoPromo.VisibleIndex = 14
        Me.colMinimoCantidad.FieldName = "MinimoCantidad"
        Me.colMinimoCantidad.VisibleIndex = 15
        Me.colMinimoMonto.FieldName = "MinimoMonto"
        Me.colMinimoMonto.VisibleIndex = 16
        Me.colIDPromo.FieldName = "IDPromo"
        Me.colIDPromo.VisibleIndex = 17
        Me.colIgnorarMesAño.FieldName = "IgnorarMesAño"
        Me.colIgnorarMesAño.VisibleIndex = 18
        Me.colDomingo.FieldName = "Domingo"
        Me.colDomingo.VisibleIndex = 19
        Me.colJueves.FieldName = "Jueves"
        Me.colJueves.VisibleIndex = 20
        Me.colLunes.FieldName = "Lunes"
        Me.colLunes.VisibleIndex = 21
        Me.colMartes.FieldName = "Martes"
        Me.colMartes.VisibleIndex = 22
        Me.colMiercoles.FieldName = "Miercoles"
        Me.colMiercoles.VisibleIndex = 23
        Me.colSabado.FieldName = "Sabado"
        Me.colSabado.VisibleIndex = 24
        Me.colViernes.FieldName = "Viernes"
        Me.colViernes.VisibleIndex = 25
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PrecioProductoLbl)
        Me.PanelControl1.Controls.Add(Me.PrecioFinalDescuentoLbl)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Height = 200
        Me.PanelControl1.Name = "PanelControl1"
        Me.PrecioProductoLbl.Name = "PrecioProductoLbl"
        Me.PrecioProductoLbl.Text = "PrecioProductoLbl"
        Me.PrecioProductoLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.PrecioFinalDescuentoLbl.Name = "PrecioFinalDescuentoLbl"
        Me.PrecioFinalDescuentoLbl.Text = "PrecioFinalDescuentoLbl"
        Me.PrecioFinalDescuentoLbl.Dock = System.Windows.Forms.DockStyle.Top
        '
        'ProductPromotionsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "ProductPromotionsForm"
        Me.Text = "ProductPromotionsForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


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
