Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProductRelationsForm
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
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Compras_ReportesDS = New ElraDor.Compras_ReportesDS()
        Me.ProductosSubProductosBindingSource = New BindingSource(Me.components)
        Me.colIDSubProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProductoRelacionado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoRelacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComentario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVBCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSQLCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemGridLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.RepositoryItemGridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SYSAVIA = New ElraDor.MbDataSet()
        Me.ProductosBindingSource = New BindingSource(Me.components)
        Me.colIDProducto1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPresentacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMarca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModelo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodigoBarra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVersion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSKU = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDTipoProd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaCompra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaBaja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoria1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoria2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEquivalente1Presentacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEquivalente1Unidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEquivalente2Presentacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEquivalente2Unidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCampo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCampo2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCampo3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCampo4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCampo5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCampo6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.Status = New DevExpress.XtraBars.BarStaticItem()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.TiposProductosBindingSource = New BindingSource(Me.components)
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ProductosEquivalenciasBindingSource = New BindingSource(Me.components)
        Me.colIDProductoEquivalente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProducto2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProductoFactura = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreProductoFactura = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPresentacionFactura = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidadFactura = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClasificacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClasificacion2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioVenta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemCheckedComboBoxEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.RepositoryItemLookUpEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.colMargen1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colImporteVentaTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioVentaCustom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.colPPrecioVenta1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.SuspendLayout()
        '
        'Compras_ReportesDS
        '
        Me.Compras_ReportesDS.DataSetName = "Compras_ReportesDS"
        Me.Compras_ReportesDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SYSAVIA
        '
        Me.SYSAVIA.DataSetName = "MbDataSet"
        Me.SYSAVIA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductosSubProductosBindingSource
        '
        Me.ProductosSubProductosBindingSource.DataMember = "Productos_SubProductos"
        Me.ProductosSubProductosBindingSource.DataSource = Me.Compras_ReportesDS
        '
        'ProductosBindingSource
        '
        Me.ProductosBindingSource.DataMember = "Productos"
        Me.ProductosBindingSource.DataSource = Me.SYSAVIA
        '
        'TiposProductosBindingSource
        '
        Me.TiposProductosBindingSource.DataMember = "TiposProductos"
        Me.TiposProductosBindingSource.DataSource = Me.SYSAVIA
        '
        'ProductosEquivalenciasBindingSource
        '
        Me.ProductosEquivalenciasBindingSource.DataMember = "Productos_Equivalencias"
        Me.ProductosEquivalenciasBindingSource.DataSource = Me.Compras_ReportesDS
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "BarStaticItem1"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        '
        'Status
        '
        Me.Status.Caption = "Status"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarStaticItem1, Me.BarButtonItem1, Me.BarButtonItem2, Me.Status, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemGridLookUpEdit1, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemLookUpEdit4, Me.RepositoryItemComboBox1, Me.RepositoryItemComboBox2, Me.RepositoryItemCheckedComboBoxEdit1, Me.RepositoryItemLookUpEdit5, Me.RepositoryItemTextEdit1})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3, Me.RibbonPageGroup4})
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
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarStaticItem1, Me.BarButtonItem1, Me.BarButtonItem2, Me.Status, Me.BarButtonItem3})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7})
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10})
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ProductosSubProductosBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.ProductosEquivalenciasBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl2.Name = "GridControl2"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDSubProducto, Me.colIDProducto, Me.colIDProductoRelacionado, Me.colCantidad, Me.colTipoRelacion, Me.colComentario, Me.colVBCode, Me.colSQLCode})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colIDSubProducto.FieldName = "IDSubProducto"
        Me.colIDSubProducto.VisibleIndex = 0
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.VisibleIndex = 1
        Me.colIDProductoRelacionado.FieldName = "IDProductoRelacionado"
        Me.colIDProductoRelacionado.VisibleIndex = 2
        Me.colCantidad.FieldName = "Cantidad"
        Me.colCantidad.VisibleIndex = 3
        Me.colTipoRelacion.FieldName = "TipoRelacion"
        Me.colTipoRelacion.VisibleIndex = 4
        Me.colComentario.FieldName = "Comentario"
        Me.colComentario.VisibleIndex = 5
        Me.colVBCode.FieldName = "VBCode"
        Me.colVBCode.VisibleIndex = 6
        Me.colSQLCode.FieldName = "SQLCode"
        Me.colSQLCode.VisibleIndex = 7
        '
        'RepositoryItemGridLookUpEdit1View
        '
        Me.RepositoryItemGridLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDProducto1, Me.colNombreProducto, Me.colPresentacion, Me.colMarca, Me.colModelo, Me.colCodigoBarra, Me.colVersion, Me.colSKU, Me.colIDTipoProd, Me.colFechaCompra, Me.colFechaBaja, Me.colCategoria1, Me.colCategoria2, Me.colEquivalente1Presentacion, Me.colEquivalente1Unidad, Me.colEquivalente2Presentacion, Me.colEquivalente2Unidad, Me.colCampo1, Me.colCampo2, Me.colCampo3, Me.colCampo4, Me.colCampo5, Me.colCampo6, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.RepositoryItemGridLookUpEdit1View.Name = "RepositoryItemGridLookUpEdit1View"
        Me.colIDProducto1.FieldName = "IDProducto1"
        Me.colIDProducto1.VisibleIndex = 0
        Me.colNombreProducto.FieldName = "NombreProducto"
        Me.colNombreProducto.VisibleIndex = 1
        Me.colPresentacion.FieldName = "Presentacion"
        Me.colPresentacion.VisibleIndex = 2
        Me.colMarca.FieldName = "Marca"
        Me.colMarca.VisibleIndex = 3
        Me.colModelo.FieldName = "Modelo"
        Me.colModelo.VisibleIndex = 4
        Me.colCodigoBarra.FieldName = "CodigoBarra"
        Me.colCodigoBarra.VisibleIndex = 5
        Me.colVersion.FieldName = "Version"
        Me.colVersion.VisibleIndex = 6
        Me.colSKU.FieldName = "SKU"
        Me.colSKU.VisibleIndex = 7
        Me.colIDTipoProd.FieldName = "IDTipoProd"
        Me.colIDTipoProd.VisibleIndex = 8
        Me.colFechaCompra.FieldName = "FechaCompra"
        Me.colFechaCompra.VisibleIndex = 9
        Me.colFechaBaja.FieldName = "FechaBaja"
        Me.colFechaBaja.VisibleIndex = 10
        Me.colCategoria1.FieldName = "Categoria1"
        Me.colCategoria1.VisibleIndex = 11
        Me.colCategoria2.FieldName = "Categoria2"
        Me.colCategoria2.VisibleIndex = 12
        Me.colEquivalente1Presentacion.FieldName = "Equivalente1Presentacion"
        Me.colEquivalente1Presentacion.VisibleIndex = 13
        Me.colEquivalente1Unidad.FieldName = "Equivalente1Unidad"
        Me.colEquivalente1Unidad.VisibleIndex = 14
        Me.colEquivalente2Presentacion.FieldName = "Equivalente2Presentacion"
        Me.colEquivalente2Presentacion.VisibleIndex = 15
        Me.colEquivalente2Unidad.FieldName = "Equivalente2Unidad"
        Me.colEquivalente2Unidad.VisibleIndex = 16
        Me.colCampo1.FieldName = "Campo1"
        Me.colCampo1.VisibleIndex = 17
        Me.colCampo2.FieldName = "Campo2"
        Me.colCampo2.VisibleIndex = 18
        Me.colCampo3.FieldName = "Campo3"
        Me.colCampo3.VisibleIndex = 19
        Me.colCampo4.FieldName = "Campo4"
        Me.colCampo4.VisibleIndex = 20
        Me.colCampo5.FieldName = "Campo5"
        Me.colCampo5.VisibleIndex = 21
        Me.colCampo6.FieldName = "Campo6"
        Me.colCampo6.VisibleIndex = 22
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDProductoEquivalente, Me.colIDProducto2, Me.colIDCliente, Me.colIDProductoFactura, Me.colNombreProductoFactura, Me.colPresentacionFactura, Me.colCantidadFactura, Me.GridColumn4, Me.GridColumn5, Me.colClasificacion, Me.colClasificacion2, Me.colPrecioVenta, Me.colMargen1, Me.colImporteVentaTotal, Me.colPrecioVentaCustom, Me.colPPrecioVenta1})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.colIDProductoEquivalente.FieldName = "IDProductoEquivalente"
        Me.colIDProductoEquivalente.VisibleIndex = 0
        Me.colIDProducto2.FieldName = "IDProducto2"
        Me.colIDProducto2.VisibleIndex = 1
        Me.colIDCliente.FieldName = "IDCliente"
        Me.colIDCliente.VisibleIndex = 2
        Me.colIDProductoFactura.FieldName = "IDProductoFactura"
        Me.colIDProductoFactura.VisibleIndex = 3
        Me.colNombreProductoFactura.FieldName = "NombreProductoFactura"
        Me.colNombreProductoFactura.VisibleIndex = 4
        Me.colPresentacionFactura.FieldName = "PresentacionFactura"
        Me.colPresentacionFactura.VisibleIndex = 5
        Me.colCantidadFactura.FieldName = "CantidadFactura"
        Me.colCantidadFactura.VisibleIndex = 6
        Me.colClasificacion.FieldName = "Clasificacion"
        Me.colClasificacion.VisibleIndex = 9
        Me.colClasificacion2.FieldName = "Clasificacion2"
        Me.colClasificacion2.VisibleIndex = 10
        Me.colPrecioVenta.FieldName = "PrecioVenta"
        Me.colPrecioVenta.VisibleIndex = 11
        Me.colMargen1.FieldName = "Margen1"
        Me.colMargen1.VisibleIndex = 12
        Me.colImporteVentaTotal.FieldName = "ImporteVentaTotal"
        Me.colImporteVentaTotal.VisibleIndex = 13
        Me.colPrecioVentaCustom.FieldName = "PrecioVentaCustom"
        Me.colPrecioVentaCustom.VisibleIndex = 14
        Me.colPPrecioVenta1.FieldName = "PPrecioVenta1"
        Me.colPPrecioVenta1.VisibleIndex = 15
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage1)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage2)
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.XtraTabControl1.Height = 200
        Me.XtraTabControl1.Name = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Text = "XtraTabPage1"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Text = "XtraTabPage2"
        '
        'ProductRelationsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "ProductRelationsForm"
        Me.Text = "ProductRelationsForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Compras_ReportesDS As ElraDor.Compras_ReportesDS
    Friend WithEvents ProductosSubProductosBindingSource As BindingSource
    Friend WithEvents colIDSubProducto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProducto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProductoRelacionado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoRelacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComentario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVBCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSQLCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemGridLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents RepositoryItemGridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents ProductosBindingSource As BindingSource
    Friend WithEvents colIDProducto1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreProducto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPresentacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMarca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModelo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigoBarra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVersion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKU As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDTipoProd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaCompra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaBaja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCategoria1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCategoria2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEquivalente1Presentacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEquivalente1Unidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEquivalente2Presentacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEquivalente2Unidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCampo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCampo2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCampo3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCampo4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCampo5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCampo6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents TiposProductosBindingSource As BindingSource
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ProductosEquivalenciasBindingSource As BindingSource
    Friend WithEvents colIDProductoEquivalente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProducto2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProductoFactura As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreProductoFactura As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPresentacionFactura As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidadFactura As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClasificacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClasificacion2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioVenta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemCheckedComboBoxEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemLookUpEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colMargen1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colImporteVentaTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioVentaCustom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colPPrecioVenta1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
End Namespace
