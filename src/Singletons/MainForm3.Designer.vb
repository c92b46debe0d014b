Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm3
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.SYSAVIA = New ElraDor.MbDataSet()
        Me.TiposProductosBindingSource = New System.Windows.Forms.BindingSource()
        Me.ProductosBindingSource = New System.Windows.Forms.BindingSource()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.Status = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.DetalleComprasBindingSource = New System.Windows.Forms.BindingSource()
        Me.ViewDetalleCompras = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colIDProducto1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colConceptoAdic = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteVentaTotal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.ProductosFULLBindingSource = New System.Windows.Forms.BindingSource()
        Me.colValor1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.AccordionControl1 = New DevExpress.XtraBars.Navigation.AccordionControl()
        Me.AccordionContentContainer2 = New DevExpress.XtraBars.Navigation.AccordionContentContainer()
        Me.AccordionContentContainer3 = New DevExpress.XtraBars.Navigation.AccordionContentContainer()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.ViewCuentas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.AccordionControlElement1 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElement4 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElement2 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElement3 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionContentContainer1 = New DevExpress.XtraBars.Navigation.AccordionContentContainer()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl3 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridGrupos = New DevExpress.XtraGrid.GridControl()
        Me.GridViewGrupos = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.GruposBindingSource = New System.Windows.Forms.BindingSource()
        Me.colGrupo1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridCategorias = New DevExpress.XtraGrid.GridControl()
        Me.CategoriasBindingSource = New System.Windows.Forms.BindingSource()
        Me.GridViewCatagorias = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.colCategoria11 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridProductos = New DevExpress.XtraGrid.GridControl()
        Me.GridViewProductos = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.colNombreProducto = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colIDProducto = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.DocumentosBindingSource = New System.Windows.Forms.BindingSource()
        Me.colIDDocumento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCampo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCampo2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.MeseroIDLbl = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.ImprimirBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.colValor2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPorCobrar = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SuspendLayout()
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'Status
        '
        Me.Status.Caption = "Status"
        Me.Status.Name = "Status"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'MeseroIDLbl
        '
        Me.MeseroIDLbl.Caption = "MeseroIDLbl"
        Me.MeseroIDLbl.Name = "MeseroIDLbl"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem2, Me.Status, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem1, Me.MeseroIDLbl, Me.BarButtonItem7})
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup4)
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.Status)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.MeseroIDLbl)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        '
        'SYSAVIA
        '
        Me.SYSAVIA.DataSetName = "MbDataSet"
        '
        'TiposProductosBindingSource
        '
        Me.TiposProductosBindingSource.DataMember = "TiposProductos"
        Me.TiposProductosBindingSource.DataSource = Me.SYSAVIA
        '
        'ProductosBindingSource
        '
        Me.ProductosBindingSource.DataMember = "Productos"
        Me.ProductosBindingSource.DataSource = Me.SYSAVIA
        '
        'DetalleComprasBindingSource
        '
        Me.DetalleComprasBindingSource.DataMember = "DetalleCompras"
        Me.DetalleComprasBindingSource.DataSource = Me.SYSAVIA
        '
        'GruposBindingSource
        '
        Me.GruposBindingSource.DataMember = "Grupos"
        Me.GruposBindingSource.DataSource = Me.SYSAVIA
        '
        'CategoriasBindingSource
        '
        Me.CategoriasBindingSource.DataMember = "Categorias"
        Me.CategoriasBindingSource.DataSource = Me.SYSAVIA
        '
        'DocumentosBindingSource
        '
        Me.DocumentosBindingSource.DataMember = "Documentos"
        Me.DocumentosBindingSource.DataSource = Me.SYSAVIA
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.ViewDetalleCompras
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewDetalleCompras})
        '
        'ViewDetalleCompras
        '
        Me.ViewDetalleCompras.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDProducto1, Me.colConceptoAdic, Me.colCantidad, Me.colImporteVentaTotal, Me.colValor1})
        Me.ViewDetalleCompras.GridControl = Me.GridControl1
        Me.ViewDetalleCompras.Name = "ViewDetalleCompras"
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.ViewCuentas
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewCuentas})
        '
        'ViewCuentas
        '
        Me.ViewCuentas.GridControl = Me.GridControl2
        Me.ViewCuentas.Name = "ViewCuentas"
        '
        'GridGrupos
        '
        Me.GridGrupos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridGrupos.MainView = Me.GridViewGrupos
        Me.GridGrupos.Name = "GridGrupos"
        Me.GridGrupos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewGrupos})
        '
        'GridViewGrupos
        '
        Me.GridViewGrupos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGrupo1})
        Me.GridViewGrupos.GridControl = Me.GridGrupos
        Me.GridViewGrupos.Name = "GridViewGrupos"
        '
        'GridCategorias
        '
        Me.GridCategorias.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridCategorias.MainView = Me.GridViewCatagorias
        Me.GridCategorias.Name = "GridCategorias"
        Me.GridCategorias.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewCatagorias})
        '
        'GridViewCatagorias
        '
        Me.GridViewCatagorias.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCategoria11})
        Me.GridViewCatagorias.GridControl = Me.GridCategorias
        Me.GridViewCatagorias.Name = "GridViewCatagorias"
        '
        'GridProductos
        '
        Me.GridProductos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridProductos.MainView = Me.GridViewProductos
        Me.GridProductos.Name = "GridProductos"
        Me.GridProductos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewProductos})
        '
        'GridViewProductos
        '
        Me.GridViewProductos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNombreProducto, Me.colIDProducto, Me.colIDDocumento, Me.colCampo1, Me.colCampo2, Me.colFecha, Me.colValor2, Me.colEstado, Me.colPorCobrar, Me.colNValor1})
        Me.GridViewProductos.GridControl = Me.GridProductos
        Me.GridViewProductos.Name = "GridViewProductos"
        '
        'colIDProducto1
        '
        Me.colIDProducto1.FieldName = "IDProducto1"
        Me.colIDProducto1.Name = "colIDProducto1"
        Me.colIDProducto1.Visible = True
        Me.colIDProducto1.VisibleIndex = 0
        '
        'colConceptoAdic
        '
        Me.colConceptoAdic.FieldName = "ConceptoAdic"
        Me.colConceptoAdic.Name = "colConceptoAdic"
        Me.colConceptoAdic.Visible = True
        Me.colConceptoAdic.VisibleIndex = 1
        '
        'colCantidad
        '
        Me.colCantidad.FieldName = "Cantidad"
        Me.colCantidad.Name = "colCantidad"
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 2
        '
        'colImporteVentaTotal
        '
        Me.colImporteVentaTotal.FieldName = "ImporteVentaTotal"
        Me.colImporteVentaTotal.Name = "colImporteVentaTotal"
        Me.colImporteVentaTotal.Visible = True
        Me.colImporteVentaTotal.VisibleIndex = 3
        '
        'colValor1
        '
        Me.colValor1.FieldName = "Valor1"
        Me.colValor1.Name = "colValor1"
        Me.colValor1.Visible = True
        Me.colValor1.VisibleIndex = 4
        '
        'colGrupo1
        '
        Me.colGrupo1.FieldName = "Grupo1"
        Me.colGrupo1.Name = "colGrupo1"
        Me.colGrupo1.Visible = True
        Me.colGrupo1.VisibleIndex = 5
        '
        'colCategoria11
        '
        Me.colCategoria11.FieldName = "Categoria11"
        Me.colCategoria11.Name = "colCategoria11"
        Me.colCategoria11.Visible = True
        Me.colCategoria11.VisibleIndex = 6
        '
        'colNombreProducto
        '
        Me.colNombreProducto.FieldName = "NombreProducto"
        Me.colNombreProducto.Name = "colNombreProducto"
        Me.colNombreProducto.Visible = True
        Me.colNombreProducto.VisibleIndex = 7
        '
        'colIDProducto
        '
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.Name = "colIDProducto"
        Me.colIDProducto.Visible = True
        Me.colIDProducto.VisibleIndex = 8
        '
        'colIDDocumento
        '
        Me.colIDDocumento.FieldName = "IDDocumento"
        Me.colIDDocumento.Name = "colIDDocumento"
        Me.colIDDocumento.Visible = True
        Me.colIDDocumento.VisibleIndex = 9
        '
        'colCampo1
        '
        Me.colCampo1.FieldName = "Campo1"
        Me.colCampo1.Name = "colCampo1"
        Me.colCampo1.Visible = True
        Me.colCampo1.VisibleIndex = 10
        '
        'colCampo2
        '
        Me.colCampo2.FieldName = "Campo2"
        Me.colCampo2.Name = "colCampo2"
        Me.colCampo2.Visible = True
        Me.colCampo2.VisibleIndex = 11
        '
        'colFecha
        '
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Name = "colFecha"
        Me.colFecha.Visible = True
        Me.colFecha.VisibleIndex = 12
        '
        'colValor2
        '
        Me.colValor2.FieldName = "Valor2"
        Me.colValor2.Name = "colValor2"
        Me.colValor2.Visible = True
        Me.colValor2.VisibleIndex = 13
        '
        'colEstado
        '
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.Name = "colEstado"
        Me.colEstado.Visible = True
        Me.colEstado.VisibleIndex = 14
        '
        'colPorCobrar
        '
        Me.colPorCobrar.FieldName = "PorCobrar"
        Me.colPorCobrar.Name = "colPorCobrar"
        Me.colPorCobrar.Visible = True
        Me.colPorCobrar.VisibleIndex = 15
        '
        'colNValor1
        '
        Me.colNValor1.FieldName = "NValor1"
        Me.colNValor1.Name = "colNValor1"
        Me.colNValor1.Visible = True
        Me.colNValor1.VisibleIndex = 16
        '
        'TextEdit1
        '
        Me.TextEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextEdit1.Name = "TextEdit1"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Text = "SimpleButton2"
        Me.SimpleButton2.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton2.Name = "SimpleButton2"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Text = "SimpleButton1"
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton1.Name = "SimpleButton1"
        '
        'ImprimirBtn
        '
        Me.ImprimirBtn.Text = "ImprimirBtn"
        Me.ImprimirBtn.Dock = System.Windows.Forms.DockStyle.Top
        Me.ImprimirBtn.Name = "ImprimirBtn"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Text = "SimpleButton3"
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridControl2.Width = 300
        Me.GridGrupos.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridGrupos.Width = 300
        Me.GridCategorias.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridCategorias.Width = 300
        Me.GridProductos.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridProductos.Width = 300
        '
        'MainForm3
        '
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.GridGrupos)
        Me.Controls.Add(Me.GridCategorias)
        Me.Controls.Add(Me.GridProductos)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.ImprimirBtn)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.TextEdit1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "MainForm3"
        Me.Ribbon = Me.RibbonControl1
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "MainForm3"
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents TiposProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DetalleComprasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ViewDetalleCompras As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colIDProducto1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colConceptoAdic As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteVentaTotal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ProductosFULLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colValor1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents AccordionControl1 As DevExpress.XtraBars.Navigation.AccordionControl
    Friend WithEvents AccordionContentContainer2 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents AccordionContentContainer3 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewCuentas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents AccordionControlElement1 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElement4 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElement2 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElement3 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionContentContainer1 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControl3 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridGrupos As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewGrupos As DevExpress.XtraGrid.Views.Tile.TileView
    Friend WithEvents GruposBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colGrupo1 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents GridCategorias As DevExpress.XtraGrid.GridControl
    Friend WithEvents CategoriasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridViewCatagorias As DevExpress.XtraGrid.Views.Tile.TileView
    Friend WithEvents colCategoria11 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents GridProductos As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewProductos As DevExpress.XtraGrid.Views.Tile.TileView
    Friend WithEvents colNombreProducto As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colIDProducto As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents DocumentosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCampo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCampo2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MeseroIDLbl As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents ImprimirBtn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colValor2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPorCobrar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor1 As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
