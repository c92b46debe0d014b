Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AuctionForm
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

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.DSFarm = New ElraDor.DSFarm()
        Me.FARMSubastasBindingSource = New System.Windows.Forms.BindingSource()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIDSubasta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaInicio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDGrupo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDPresentacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCliente1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioPactado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCaducidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComentario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaEntrega = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIndicacionAlmacen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIndicacionesOtras = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNuevo_Nombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNuevo_IDPresentacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNuevo_Precio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioVenta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaFin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDDocumento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.colTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.colClaveGrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.StatusA = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colNombreProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDGrupo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colExistencia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colVentas = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDias = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPosicion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDesde = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHasta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colStockMaximo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTopProductos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPromedioVenta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDiasStock = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSugerido = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCantidadSolicitar = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colExistenciaCEDIS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreGobernador = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClasificacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colUltimaVenta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colOrdenacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClasificacionVisual = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPromedioVentasSemana = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPromedioVentasTresSemanas = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTendencia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.SuspendLayout()
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Name = "BarButtonItem2"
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
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        Me.BarButtonItem11.Name = "BarButtonItem11"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        Me.BarButtonItem13.Name = "BarButtonItem13"
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "BarButtonItem14"
        Me.BarButtonItem14.Name = "BarButtonItem14"
        '
        'StatusA
        '
        Me.StatusA.Caption = "StatusA"
        Me.StatusA.Name = "StatusA"
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = "BarButtonItem15"
        Me.BarButtonItem15.Name = "BarButtonItem15"
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "BarButtonItem16"
        Me.BarButtonItem16.Name = "BarButtonItem16"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.StatusA, Me.BarButtonItem15, Me.BarButtonItem16})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup4)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem11)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem12)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem13)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem14)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.StatusA)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem15)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem16)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.FARMSubastasBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDSubasta, Me.colFechaInicio, Me.colIDGrupo1, Me.colCantidad, Me.colIDPresentacion, Me.colIDCliente1, Me.colPrecioPactado, Me.colCaducidad, Me.colComentario, Me.colFechaEntrega, Me.colIndicacionAlmacen, Me.GridColumn1, Me.colIndicacionesOtras, Me.colNuevo_Nombre, Me.colNuevo_IDPresentacion, Me.colNuevo_Precio, Me.colPrecioVenta, Me.colEstado, Me.colFechaFin, Me.GridColumn2, Me.colIDDocumento, Me.colTotal, Me.colClaveGrupo})
        Me.GridView2.GridControl = Me.GridControl2
        Me.colIDSubasta.FieldName = "IDSubasta"
        Me.colIDSubasta.Name = "colIDSubasta"
        Me.colIDSubasta.Visible = True
        Me.colIDSubasta.VisibleIndex = 0
        Me.colFechaInicio.FieldName = "FechaInicio"
        Me.colFechaInicio.Name = "colFechaInicio"
        Me.colFechaInicio.Visible = True
        Me.colFechaInicio.VisibleIndex = 1
        Me.colIDGrupo1.FieldName = "IDGrupo1"
        Me.colIDGrupo1.Name = "colIDGrupo1"
        Me.colIDGrupo1.Visible = True
        Me.colIDGrupo1.VisibleIndex = 2
        Me.colCantidad.FieldName = "Cantidad"
        Me.colCantidad.Name = "colCantidad"
        Me.colCantidad.Visible = True
        Me.colCantidad.VisibleIndex = 3
        Me.colIDPresentacion.FieldName = "IDPresentacion"
        Me.colIDPresentacion.Name = "colIDPresentacion"
        Me.colIDPresentacion.Visible = True
        Me.colIDPresentacion.VisibleIndex = 4
        Me.colIDCliente1.FieldName = "IDCliente1"
        Me.colIDCliente1.Name = "colIDCliente1"
        Me.colIDCliente1.Visible = True
        Me.colIDCliente1.VisibleIndex = 5
        Me.colPrecioPactado.FieldName = "PrecioPactado"
        Me.colPrecioPactado.Name = "colPrecioPactado"
        Me.colPrecioPactado.Visible = True
        Me.colPrecioPactado.VisibleIndex = 6
        Me.colCaducidad.FieldName = "Caducidad"
        Me.colCaducidad.Name = "colCaducidad"
        Me.colCaducidad.Visible = True
        Me.colCaducidad.VisibleIndex = 7
        Me.colComentario.FieldName = "Comentario"
        Me.colComentario.Name = "colComentario"
        Me.colComentario.Visible = True
        Me.colComentario.VisibleIndex = 8
        Me.colFechaEntrega.FieldName = "FechaEntrega"
        Me.colFechaEntrega.Name = "colFechaEntrega"
        Me.colFechaEntrega.Visible = True
        Me.colFechaEntrega.VisibleIndex = 9
        Me.colIndicacionAlmacen.FieldName = "IndicacionAlmacen"
        Me.colIndicacionAlmacen.Name = "colIndicacionAlmacen"
        Me.colIndicacionAlmacen.Visible = True
        Me.colIndicacionAlmacen.VisibleIndex = 10
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 11
        Me.colIndicacionesOtras.FieldName = "IndicacionesOtras"
        Me.colIndicacionesOtras.Name = "colIndicacionesOtras"
        Me.colIndicacionesOtras.Visible = True
        Me.colIndicacionesOtras.VisibleIndex = 12
        Me.colNuevo_Nombre.FieldName = "Nuevo_Nombre"
        Me.colNuevo_Nombre.Name = "colNuevo_Nombre"
        Me.colNuevo_Nombre.Visible = True
        Me.colNuevo_Nombre.VisibleIndex = 13
        Me.colNuevo_IDPresentacion.FieldName = "Nuevo_IDPresentacion"
        Me.colNuevo_IDPresentacion.Name = "colNuevo_IDPresentacion"
        Me.colNuevo_IDPresentacion.Visible = True
        Me.colNuevo_IDPresentacion.VisibleIndex = 14
        Me.colNuevo_Precio.FieldName = "Nuevo_Precio"
        Me.colNuevo_Precio.Name = "colNuevo_Precio"
        Me.colNuevo_Precio.Visible = True
        Me.colNuevo_Precio.VisibleIndex = 15
        Me.colPrecioVenta.FieldName = "PrecioVenta"
        Me.colPrecioVenta.Name = "colPrecioVenta"
        Me.colPrecioVenta.Visible = True
        Me.colPrecioVenta.VisibleIndex = 16
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.Name = "colEstado"
        Me.colEstado.Visible = True
        Me.colEstado.VisibleIndex = 17
        Me.colFechaFin.FieldName = "FechaFin"
        Me.colFechaFin.Name = "colFechaFin"
        Me.colFechaFin.Visible = True
        Me.colFechaFin.VisibleIndex = 18
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 19
        Me.colIDDocumento.FieldName = "IDDocumento"
        Me.colIDDocumento.Name = "colIDDocumento"
        Me.colIDDocumento.Visible = True
        Me.colIDDocumento.VisibleIndex = 20
        Me.colTotal.FieldName = "Total"
        Me.colTotal.Name = "colTotal"
        Me.colTotal.Visible = True
        Me.colTotal.VisibleIndex = 21
        Me.colClaveGrupo.FieldName = "ClaveGrupo"
        Me.colClaveGrupo.Name = "colClaveGrupo"
        Me.colClaveGrupo.Visible = True
        Me.colClaveGrupo.VisibleIndex = 22
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNombreProducto, Me.colIDProducto, Me.GridColumn3, Me.colIDGrupo, Me.colExistencia, Me.colVentas, Me.colDias, Me.colPosicion, Me.colDesde, Me.colHasta, Me.colStockMaximo, Me.colTopProductos, Me.colPromedioVenta, Me.colDiasStock, Me.colSugerido, Me.colCantidadSolicitar, Me.colExistenciaCEDIS, Me.colNombreGobernador, Me.colClasificacion, Me.colUltimaVenta, Me.colOrdenacion, Me.colClasificacionVisual, Me.colPromedioVentasSemana, Me.colPromedioVentasTresSemanas, Me.colTendencia})
        Me.GridView1.GridControl = Me.GridControl1
        Me.colNombreProducto.FieldName = "NombreProducto"
        Me.colNombreProducto.Name = "colNombreProducto"
        Me.colNombreProducto.Visible = True
        Me.colNombreProducto.VisibleIndex = 0
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.Name = "colIDProducto"
        Me.colIDProducto.Visible = True
        Me.colIDProducto.VisibleIndex = 1
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.colIDGrupo.FieldName = "IDGrupo"
        Me.colIDGrupo.Name = "colIDGrupo"
        Me.colIDGrupo.Visible = True
        Me.colIDGrupo.VisibleIndex = 3
        Me.colExistencia.FieldName = "Existencia"
        Me.colExistencia.Name = "colExistencia"
        Me.colExistencia.Visible = True
        Me.colExistencia.VisibleIndex = 4
        Me.colVentas.FieldName = "Ventas"
        Me.colVentas.Name = "colVentas"
        Me.colVentas.Visible = True
        Me.colVentas.VisibleIndex = 5
        Me.colDias.FieldName = "Dias"
        Me.colDias.Name = "colDias"
        Me.colDias.Visible = True
        Me.colDias.VisibleIndex = 6
        Me.colPosicion.FieldName = "Posicion"
        Me.colPosicion.Name = "colPosicion"
        Me.colPosicion.Visible = True
        Me.colPosicion.VisibleIndex = 7
        Me.colDesde.FieldName = "Desde"
        Me.colDesde.Name = "colDesde"
        Me.colDesde.Visible = True
        Me.colDesde.VisibleIndex = 8
        Me.colHasta.FieldName = "Hasta"
        Me.colHasta.Name = "colHasta"
        Me.colHasta.Visible = True
        Me.colHasta.VisibleIndex = 9
        Me.colStockMaximo.FieldName = "StockMaximo"
        Me.colStockMaximo.Name = "colStockMaximo"
        Me.colStockMaximo.Visible = True
        Me.colStockMaximo.VisibleIndex = 10
        Me.colTopProductos.FieldName = "TopProductos"
        Me.colTopProductos.Name = "colTopProductos"
        Me.colTopProductos.Visible = True
        Me.colTopProductos.VisibleIndex = 11
        Me.colPromedioVenta.FieldName = "PromedioVenta"
        Me.colPromedioVenta.Name = "colPromedioVenta"
        Me.colPromedioVenta.Visible = True
        Me.colPromedioVenta.VisibleIndex = 12
        Me.colDiasStock.FieldName = "DiasStock"
        Me.colDiasStock.Name = "colDiasStock"
        Me.colDiasStock.Visible = True
        Me.colDiasStock.VisibleIndex = 13
        Me.colSugerido.FieldName = "Sugerido"
        Me.colSugerido.Name = "colSugerido"
        Me.colSugerido.Visible = True
        Me.colSugerido.VisibleIndex = 14
        Me.colCantidadSolicitar.FieldName = "CantidadSolicitar"
        Me.colCantidadSolicitar.Name = "colCantidadSolicitar"
        Me.colCantidadSolicitar.Visible = True
        Me.colCantidadSolicitar.VisibleIndex = 15
        Me.colExistenciaCEDIS.FieldName = "ExistenciaCEDIS"
        Me.colExistenciaCEDIS.Name = "colExistenciaCEDIS"
        Me.colExistenciaCEDIS.Visible = True
        Me.colExistenciaCEDIS.VisibleIndex = 16
        Me.colNombreGobernador.FieldName = "NombreGobernador"
        Me.colNombreGobernador.Name = "colNombreGobernador"
        Me.colNombreGobernador.Visible = True
        Me.colNombreGobernador.VisibleIndex = 17
        Me.colClasificacion.FieldName = "Clasificacion"
        Me.colClasificacion.Name = "colClasificacion"
        Me.colClasificacion.Visible = True
        Me.colClasificacion.VisibleIndex = 18
        Me.colUltimaVenta.FieldName = "UltimaVenta"
        Me.colUltimaVenta.Name = "colUltimaVenta"
        Me.colUltimaVenta.Visible = True
        Me.colUltimaVenta.VisibleIndex = 19
        Me.colOrdenacion.FieldName = "Ordenacion"
        Me.colOrdenacion.Name = "colOrdenacion"
        Me.colOrdenacion.Visible = True
        Me.colOrdenacion.VisibleIndex = 20
        Me.colClasificacionVisual.FieldName = "ClasificacionVisual"
        Me.colClasificacionVisual.Name = "colClasificacionVisual"
        Me.colClasificacionVisual.Visible = True
        Me.colClasificacionVisual.VisibleIndex = 21
        Me.colPromedioVentasSemana.FieldName = "PromedioVentasSemana"
        Me.colPromedioVentasSemana.Name = "colPromedioVentasSemana"
        Me.colPromedioVentasSemana.Visible = True
        Me.colPromedioVentasSemana.VisibleIndex = 22
        Me.colPromedioVentasTresSemanas.FieldName = "PromedioVentasTresSemanas"
        Me.colPromedioVentasTresSemanas.Name = "colPromedioVentasTresSemanas"
        Me.colPromedioVentasTresSemanas.Visible = True
        Me.colPromedioVentasTresSemanas.VisibleIndex = 23
        Me.colTendencia.FieldName = "Tendencia"
        Me.colTendencia.Name = "colTendencia"
        Me.colTendencia.Visible = True
        Me.colTendencia.VisibleIndex = 24
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl1.Height = 150
        '
        'AuctionForm
        '
        Me.ClientSize = New System.Drawing.Size(1200, 720)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "AuctionForm"
        Me.Text = "AuctionForm"
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents DSFarm As ElraDor.DSFarm
    Friend WithEvents FARMSubastasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDSubasta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaInicio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDGrupo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDPresentacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCliente1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioPactado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCaducidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComentario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaEntrega As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIndicacionAlmacen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIndicacionesOtras As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNuevo_Nombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNuevo_IDPresentacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNuevo_Precio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioVenta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaFin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colClaveGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents StatusA As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colNombreProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDGrupo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colExistencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVentas As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDias As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPosicion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDesde As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colHasta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colStockMaximo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTopProductos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPromedioVenta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDiasStock As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSugerido As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCantidadSolicitar As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colExistenciaCEDIS As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreGobernador As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colClasificacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colUltimaVenta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colOrdenacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colClasificacionVisual As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPromedioVentasSemana As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPromedioVentasTresSemanas As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTendencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
