Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProductCatalogForm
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
        Me.ProductosTallasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Reportes = New Global.ElraDor.Reportes()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.AdvBandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colNombreGenerico = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colColor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLogo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCalidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colProveedor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMarca = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTallas = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLinea = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colModelo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colInventariable = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPresentacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPresentacionSAT = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioVenta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioCosto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTasaIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.ColorLookup = New DevExpress.XtraEditors.LookUpEdit()
        Me.CategoriaTipoProductoLookup = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.CalidadLook = New DevExpress.XtraEditors.LookUpEdit()
        Me.LogoLookUp = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.CalidadLookup = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DestinosBinding = New BindingSource(Me.components)
        Me.TallasBinding = New BindingSource(Me.components)
        Me.TiposProdBinding = New BindingSource(Me.components)
        Me.ColoresBinding = New BindingSource(Me.components)
        Me.LogosBinding = New BindingSource(Me.components)
        Me.CalidadesBinding = New BindingSource(Me.components)
        Me.CheckedListBoxControl1 = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.CheckedListBoxControl2 = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.Status = New DevExpress.XtraBars.BarStaticItem()
        Me.ListaPrecios = New BindingSource(Me.components)
        Me.ListaPreciosLookup = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.Label1 = New Label()
        Me.NombreInsumo = New DevExpress.XtraEditors.TextEdit()
        Me.ClaseInusmo = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.TallaInsumo = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.Label2 = New Label()
        Me.ColorInsumo = New DevExpress.XtraEditors.LookUpEdit()
        Me.Label3 = New Label()
        Me.TipoProductoInsumo = New DevExpress.XtraEditors.LookUpEdit()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.Ropa_ListaPrecios = New DevExpress.XtraEditors.LookUpEdit()
        Me.Ropa_Tallas = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.Ropa_Calidad = New DevExpress.XtraEditors.LookUpEdit()
        Me.Ropa_Grupo = New DevExpress.XtraEditors.LookUpEdit()
        Me.Ropa_Color = New DevExpress.XtraEditors.LookUpEdit()
        Me.Ropa_TipoProd = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SuspendLayout()
        '
        'Reportes
        '
        Me.Reportes.DataSetName = "Reportes"
        Me.Reportes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductosTallasBindingSource
        '
        Me.ProductosTallasBindingSource.DataMember = "ProductosTallas"
        Me.ProductosTallasBindingSource.DataSource = Me.Reportes
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'Status
        '
        Me.Status.Caption = "Status"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.Status})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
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
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.Status})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ProductosTallasBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.AdvBandedGridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.AdvBandedGridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'AdvBandedGridView1
        '
        Me.AdvBandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colNombreGenerico, Me.colTipoProducto, Me.colColor, Me.colLogo, Me.colCalidad, Me.colProveedor, Me.colMarca, Me.colTallas, Me.colLinea, Me.colModelo, Me.colInventariable, Me.colPresentacion, Me.colPresentacionSAT, Me.colPrecioVenta, Me.colPrecioCosto, Me.colTasaIVA})
        Me.AdvBandedGridView1.GridControl = Me.GridControl1
        Me.AdvBandedGridView1.Name = "AdvBandedGridView1"
        Me.colNombreGenerico.FieldName = "NombreGenerico"
        Me.colNombreGenerico.VisibleIndex = 0
        Me.colTipoProducto.FieldName = "TipoProducto"
        Me.colTipoProducto.VisibleIndex = 1
        Me.colColor.FieldName = "Color"
        Me.colColor.VisibleIndex = 2
        Me.colLogo.FieldName = "Logo"
        Me.colLogo.VisibleIndex = 3
        Me.colCalidad.FieldName = "Calidad"
        Me.colCalidad.VisibleIndex = 4
        Me.colProveedor.FieldName = "Proveedor"
        Me.colProveedor.VisibleIndex = 5
        Me.colMarca.FieldName = "Marca"
        Me.colMarca.VisibleIndex = 6
        Me.colTallas.FieldName = "Tallas"
        Me.colTallas.VisibleIndex = 7
        Me.colLinea.FieldName = "Linea"
        Me.colLinea.VisibleIndex = 8
        Me.colModelo.FieldName = "Modelo"
        Me.colModelo.VisibleIndex = 9
        Me.colInventariable.FieldName = "Inventariable"
        Me.colInventariable.VisibleIndex = 10
        Me.colPresentacion.FieldName = "Presentacion"
        Me.colPresentacion.VisibleIndex = 11
        Me.colPresentacionSAT.FieldName = "PresentacionSAT"
        Me.colPresentacionSAT.VisibleIndex = 12
        Me.colPrecioVenta.FieldName = "PrecioVenta"
        Me.colPrecioVenta.VisibleIndex = 13
        Me.colPrecioCosto.FieldName = "PrecioCosto"
        Me.colPrecioCosto.VisibleIndex = 14
        Me.colTasaIVA.FieldName = "TasaIVA"
        Me.colTasaIVA.VisibleIndex = 15
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.TextEdit1)
        Me.LayoutControl1.Controls.Add(Me.ColorLookup)
        Me.LayoutControl1.Controls.Add(Me.CategoriaTipoProductoLookup)
        Me.LayoutControl1.Controls.Add(Me.CalidadLook)
        Me.LayoutControl1.Controls.Add(Me.LogoLookUp)
        Me.LayoutControl1.Controls.Add(Me.CheckedListBoxControl1)
        Me.LayoutControl1.Controls.Add(Me.TextEdit2)
        Me.LayoutControl1.Controls.Add(Me.CheckedListBoxControl2)
        Me.LayoutControl1.Controls.Add(Me.ListaPreciosLookup)
        Me.LayoutControl1.Controls.Add(Me.NombreInsumo)
        Me.LayoutControl1.Controls.Add(Me.ColorInsumo)
        Me.LayoutControl1.Controls.Add(Me.TipoProductoInsumo)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.CalidadLookup, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem1, Me.LayoutControlItem11, Me.LayoutControlItem13, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem9})
        Me.LayoutControlItem2.Control = Me.TextEdit1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Text = "TextEdit1"
        Me.LayoutControlItem3.Control = Me.ColorLookup
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Text = "ColorLookup"
        Me.LayoutControlItem4.Control = Me.CategoriaTipoProductoLookup
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Text = "CategoriaTipoProductoLookup"
        Me.CalidadLookup.Control = Me.CalidadLook
        Me.CalidadLookup.Location = New System.Drawing.Point(0, 72)
        Me.CalidadLookup.Name = "CalidadLookup"
        Me.CalidadLookup.Text = "CalidadLook"
        Me.LayoutControlItem5.Control = Me.LogoLookUp
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Text = "LogoLookUp"
        Me.LayoutControlItem6.Control = Me.CheckedListBoxControl1
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 120)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Text = "CheckedListBoxControl1"
        Me.LayoutControlItem1.Control = Me.TextEdit2
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 144)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Text = "TextEdit2"
        Me.LayoutControlItem11.Control = Me.CheckedListBoxControl2
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 168)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Text = "CheckedListBoxControl2"
        Me.LayoutControlItem13.Control = Me.ListaPreciosLookup
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 192)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Text = "ListaPreciosLookup"
        Me.LayoutControlItem7.Control = Me.NombreInsumo
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 216)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Text = "NombreInsumo"
        Me.LayoutControlItem8.Control = Me.ColorInsumo
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 240)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Text = "ColorInsumo"
        Me.LayoutControlItem9.Control = Me.TipoProductoInsumo
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 264)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Text = "TipoProductoInsumo"
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Name = "LayoutControl1"
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.Ropa_ListaPrecios)
        Me.LayoutControl2.Controls.Add(Me.Ropa_Tallas)
        Me.LayoutControl2.Controls.Add(Me.Ropa_Calidad)
        Me.LayoutControl2.Controls.Add(Me.Ropa_Grupo)
        Me.LayoutControl2.Controls.Add(Me.Ropa_Color)
        Me.LayoutControl2.Controls.Add(Me.Ropa_TipoProd)
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem10})
        Me.LayoutControlItem10.Control = Me.Ropa_ListaPrecios
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Text = "Ropa_ListaPrecios"
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.TextEdit1.Name = "TextEdit1"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage1)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage2)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage3)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage4)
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
        Me.XtraTabPage2.Controls.Add(Me.LayoutControl1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Text = "XtraTabPage2"
        Me.ColorLookup.Name = "ColorLookup"
        Me.CategoriaTipoProductoLookup.Name = "CategoriaTipoProductoLookup"
        Me.CalidadLook.Name = "CalidadLook"
        Me.LogoLookUp.Name = "LogoLookUp"
        Me.CheckedListBoxControl1.Name = "CheckedListBoxControl1"
        Me.TextEdit2.Name = "TextEdit2"
        Me.CheckedListBoxControl2.Name = "CheckedListBoxControl2"
        Me.ListaPreciosLookup.Name = "ListaPreciosLookup"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.Label1)
        Me.XtraTabPage3.Controls.Add(Me.ClaseInusmo)
        Me.XtraTabPage3.Controls.Add(Me.TallaInsumo)
        Me.XtraTabPage3.Controls.Add(Me.Label2)
        Me.XtraTabPage3.Controls.Add(Me.Label3)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Text = "XtraTabPage3"
        Me.Label1.Name = "Label1"
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.NombreInsumo.Name = "NombreInsumo"
        Me.ClaseInusmo.Name = "ClaseInusmo"
        Me.ClaseInusmo.Dock = System.Windows.Forms.DockStyle.Top
        Me.TallaInsumo.Name = "TallaInsumo"
        Me.TallaInsumo.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Name = "Label2"
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ColorInsumo.Name = "ColorInsumo"
        Me.Label3.Name = "Label3"
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.TipoProductoInsumo.Name = "TipoProductoInsumo"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.LayoutControl2)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Text = "XtraTabPage4"
        Me.Ropa_ListaPrecios.Name = "Ropa_ListaPrecios"
        Me.Ropa_Tallas.Name = "Ropa_Tallas"
        Me.Ropa_Calidad.Name = "Ropa_Calidad"
        Me.Ropa_Grupo.Name = "Ropa_Grupo"
        Me.Ropa_Color.Name = "Ropa_Color"
        Me.Ropa_TipoProd.Name = "Ropa_TipoProd"
        '
        'ProductCatalogForm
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
        Me.Name = "ProductCatalogForm"
        Me.Text = "ProductCatalogForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ProductosTallasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Reportes As Global.ElraDor.Reportes
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents AdvBandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colNombreGenerico As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colColor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLogo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCalidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colProveedor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMarca As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTallas As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLinea As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colModelo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colInventariable As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPresentacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPresentacionSAT As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioVenta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioCosto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTasaIVA As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents ColorLookup As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents CategoriaTipoProductoLookup As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CalidadLook As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LogoLookUp As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CalidadLookup As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DestinosBinding As BindingSource
    Friend WithEvents TallasBinding As BindingSource
    Friend WithEvents TiposProdBinding As BindingSource
    Friend WithEvents ColoresBinding As BindingSource
    Friend WithEvents LogosBinding As BindingSource
    Friend WithEvents CalidadesBinding As BindingSource
    Friend WithEvents CheckedListBoxControl1 As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CheckedListBoxControl2 As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ListaPrecios As BindingSource
    Friend WithEvents ListaPreciosLookup As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label1 As Label
    Friend WithEvents NombreInsumo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ClaseInusmo As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents TallaInsumo As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents Label2 As Label
    Friend WithEvents ColorInsumo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Label3 As Label
    Friend WithEvents TipoProductoInsumo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents Ropa_ListaPrecios As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Ropa_Tallas As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents Ropa_Calidad As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Ropa_Grupo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Ropa_Color As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Ropa_TipoProd As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
End Class
End Namespace
