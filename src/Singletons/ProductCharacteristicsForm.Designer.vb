Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns
Imports ElraDor

Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProductCharacteristicsForm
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
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SYSAVIA2 = New ElraDor.EngineerDataSet()
        Me.ProductosCaracteristicasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDProductoCaracteristica = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCaracteristica = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripción = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnidadMedida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdenacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.TiposProductosCaracteristicasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colCaracteristica1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDTipoProd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrdenacion1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colObligatorio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.TiposProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colClasificacion1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClasificacion2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClasificacion3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClasificacion4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClasificacion5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ProductosClasificadoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDClasificador = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProducto1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCatalogo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoria1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoria2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.SuspendLayout()
        '
        'SYSAVIA2
        '
        Me.SYSAVIA2.DataSetName = "EngineerDataSet"
        Me.SYSAVIA2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductosCaracteristicasBindingSource
        '
        Me.ProductosCaracteristicasBindingSource.DataMember = "Productos_Caracteristicas"
        Me.ProductosCaracteristicasBindingSource.DataSource = Me.SYSAVIA2
        '
        'TiposProductosCaracteristicasBindingSource
        '
        Me.TiposProductosCaracteristicasBindingSource.DataMember = "TiposProductos_Caracteristicas"
        Me.TiposProductosCaracteristicasBindingSource.DataSource = Me.SYSAVIA2
        '
        'TiposProductosBindingSource
        '
        Me.TiposProductosBindingSource.DataMember = "TiposProductos"
        Me.TiposProductosBindingSource.DataSource = Me.SYSAVIA2
        '
        'ProductosClasificadoresBindingSource
        '
        Me.ProductosClasificadoresBindingSource.DataMember = "Productos_Clasificadores"
        Me.ProductosClasificadoresBindingSource.DataSource = Me.SYSAVIA2
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox1, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemLookUpEdit4})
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
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ProductosCaracteristicasBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.TiposProductosCaracteristicasBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl2.Name = "GridControl2"
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.ProductosClasificadoresBindingSource
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        Me.GridControl3.Name = "GridControl3"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDProductoCaracteristica, Me.colIDProducto, Me.colCaracteristica, Me.colDescripción, Me.colValor, Me.colUnidadMedida, Me.colOrdenacion})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colIDProductoCaracteristica.FieldName = "IDProductoCaracteristica"
        Me.colIDProductoCaracteristica.VisibleIndex = 0
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.VisibleIndex = 1
        Me.colCaracteristica.FieldName = "Caracteristica"
        Me.colCaracteristica.VisibleIndex = 2
        Me.colDescripción.FieldName = "Descripción"
        Me.colDescripción.VisibleIndex = 3
        Me.colValor.FieldName = "Valor"
        Me.colValor.VisibleIndex = 4
        Me.colUnidadMedida.FieldName = "UnidadMedida"
        Me.colUnidadMedida.VisibleIndex = 5
        Me.colOrdenacion.FieldName = "Ordenacion"
        Me.colOrdenacion.VisibleIndex = 6
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCaracteristica1, Me.colIDTipoProd, Me.colOrdenacion1, Me.colObligatorio, Me.colClasificacion1, Me.colClasificacion2, Me.colClasificacion3, Me.colClasificacion4, Me.colClasificacion5})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.colCaracteristica1.FieldName = "Caracteristica1"
        Me.colCaracteristica1.VisibleIndex = 0
        Me.colIDTipoProd.FieldName = "IDTipoProd"
        Me.colIDTipoProd.VisibleIndex = 1
        Me.colOrdenacion1.FieldName = "Ordenacion1"
        Me.colOrdenacion1.VisibleIndex = 2
        Me.colObligatorio.FieldName = "Obligatorio"
        Me.colObligatorio.VisibleIndex = 3
        Me.colClasificacion1.FieldName = "Clasificacion1"
        Me.colClasificacion1.VisibleIndex = 4
        Me.colClasificacion2.FieldName = "Clasificacion2"
        Me.colClasificacion2.VisibleIndex = 5
        Me.colClasificacion3.FieldName = "Clasificacion3"
        Me.colClasificacion3.VisibleIndex = 6
        Me.colClasificacion4.FieldName = "Clasificacion4"
        Me.colClasificacion4.VisibleIndex = 7
        Me.colClasificacion5.FieldName = "Clasificacion5"
        Me.colClasificacion5.VisibleIndex = 8
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDClasificador, Me.colIDProducto1, Me.colIDCatalogo1, Me.colCategoria1, Me.colCategoria2, Me.colNValor1, Me.colNValor2})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.colIDClasificador.FieldName = "IDClasificador"
        Me.colIDClasificador.VisibleIndex = 0
        Me.colIDProducto1.FieldName = "IDProducto1"
        Me.colIDProducto1.VisibleIndex = 1
        Me.colIDCatalogo1.FieldName = "IDCatalogo1"
        Me.colIDCatalogo1.VisibleIndex = 2
        Me.colCategoria1.FieldName = "Categoria1"
        Me.colCategoria1.VisibleIndex = 3
        Me.colCategoria2.FieldName = "Categoria2"
        Me.colCategoria2.VisibleIndex = 4
        Me.colNValor1.FieldName = "NValor1"
        Me.colNValor1.VisibleIndex = 5
        Me.colNValor2.FieldName = "NValor2"
        Me.colNValor2.VisibleIndex = 6
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage1)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage2)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage3)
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
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GridControl3)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Text = "XtraTabPage3"
        '
        'ProductCharacteristicsForm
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
        Me.Name = "ProductCharacteristicsForm"
        Me.Text = "ProductCharacteristicsForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SYSAVIA2 As ElraDor.EngineerDataSet
    Friend WithEvents ProductosCaracteristicasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDProductoCaracteristica As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProducto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCaracteristica As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripción As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnidadMedida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdenacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TiposProductosCaracteristicasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colCaracteristica1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDTipoProd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrdenacion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colObligatorio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents TiposProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colClasificacion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClasificacion2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClasificacion3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClasificacion4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClasificacion5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ProductosClasificadoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDClasificador As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProducto1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCatalogo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCategoria1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCategoria2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
End Class
End Namespace
