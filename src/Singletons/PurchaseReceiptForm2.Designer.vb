Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PurchaseReceiptForm2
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.LectorCodigoBarraEdit = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.SYSAVIA = New MbDataSet()
        Me.DocumentosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDDocumento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHechoPor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSucursalOrigen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSucursalDestino = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDDocumentoRecepcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.DetalleComprasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.colID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLote = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaCaducidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumeroSerie = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colConceptoAdic = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCantidadRecibida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValidadoPorFecha = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValidadoPor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.colPendienteValidar = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.StatusLabel = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.IncidenciasPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DocumentosIncidenciasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridControl6 = New DevExpress.XtraGrid.GridControl()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIDIncidencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProducto1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaIncidencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoIncidencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colObservaciones1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaSolventacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSolventadoPor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSolventacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstadoTraspaso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProductos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidadRecibida2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.colEstadoSolventaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstadoIncidencias = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSolventadas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalIncidencias = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIncidencia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIncidenciaSolventada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.panelContainer2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.StatusLabel, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem12, Me.BarButtonItem11})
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
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem10)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem12)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem11)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.StatusLabel.Caption = "StatusLabel"
        Me.StatusLabel.Edit = Me.RepositoryItemProgressBar1
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        Me.RibbonStatusBar.ItemLinks.Add(Me.StatusLabel)
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.Add(Me.Bar2)
        Me.DockManager1.Form = Me
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar2.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.DocumentosBindingSource.DataMember = "Documentos"
        Me.DocumentosBindingSource.DataSource = Me.SYSAVIA
        Me.DetalleComprasBindingSource.DataMember = "DetalleCompras"
        Me.DetalleComprasBindingSource.DataSource = Me.SYSAVIA
        Me.DocumentosIncidenciasBindingSource.DataMember = "Documentos_Incidencias"
        Me.DocumentosIncidenciasBindingSource.DataSource = Me.SYSAVIA
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.DetalleComprasBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        '
        'GridControl2
        '
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.Add(Me.GridView2)
        Me.GridView2.GridControl = Me.GridControl2
        '
        'GridControl6
        '
        Me.GridControl6.MainView = Me.GridView6
        Me.GridControl6.ViewCollection.Add(Me.GridView6)
        Me.GridView6.GridControl = Me.GridControl6
        Me.RibbonControl.RepositoryItems.Add(Me.RepositoryItemProgressBar1)
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDDocumento, Me.colFecha, Me.colHechoPor, Me.colSucursalOrigen, Me.colSucursalDestino, Me.colIDDocumentoRecepcion})
        Me.colIDDocumento.FieldName = "IDDocumento"
        Me.colIDDocumento.Visible = True
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Visible = True
        Me.colHechoPor.FieldName = "HechoPor"
        Me.colHechoPor.Visible = True
        Me.colSucursalOrigen.FieldName = "SucursalOrigen"
        Me.colSucursalOrigen.Visible = True
        Me.colSucursalDestino.FieldName = "SucursalDestino"
        Me.colSucursalDestino.Visible = True
        Me.colIDDocumentoRecepcion.FieldName = "IDDocumentoRecepcion"
        Me.colIDDocumentoRecepcion.Visible = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colIDProducto, Me.colNombreProducto, Me.colCantidad, Me.colLote, Me.colFechaCaducidad, Me.colNumeroSerie, Me.colConceptoAdic, Me.colCantidadRecibida, Me.colValidadoPorFecha, Me.colValidadoPor, Me.colPendienteValidar, Me.colIncidencia, Me.colIncidenciaSolventada})
        Me.colID.FieldName = "ID"
        Me.colID.Visible = True
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.Visible = True
        Me.colNombreProducto.FieldName = "NombreProducto"
        Me.colNombreProducto.Visible = True
        Me.colCantidad.FieldName = "Cantidad"
        Me.colCantidad.Visible = True
        Me.colLote.FieldName = "Lote"
        Me.colLote.Visible = True
        Me.colFechaCaducidad.FieldName = "FechaCaducidad"
        Me.colFechaCaducidad.Visible = True
        Me.colNumeroSerie.FieldName = "NumeroSerie"
        Me.colNumeroSerie.Visible = True
        Me.colConceptoAdic.FieldName = "ConceptoAdic"
        Me.colConceptoAdic.Visible = True
        Me.colCantidadRecibida.FieldName = "CantidadRecibida"
        Me.colCantidadRecibida.Visible = True
        Me.colValidadoPorFecha.FieldName = "ValidadoPorFecha"
        Me.colValidadoPorFecha.Visible = True
        Me.colValidadoPor.FieldName = "ValidadoPor"
        Me.colValidadoPor.Visible = True
        Me.colPendienteValidar.FieldName = "PendienteValidar"
        Me.colPendienteValidar.Visible = True
        Me.colIncidencia.FieldName = "Incidencia"
        Me.colIncidencia.Visible = True
        Me.colIncidenciaSolventada.FieldName = "IncidenciaSolventada"
        Me.colIncidenciaSolventada.Visible = True
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDIncidencia, Me.colIDProducto1, Me.colFechaIncidencia, Me.colTipoIncidencia, Me.colObservaciones1, Me.colIDUser, Me.colCantidad1, Me.colCantidad2, Me.colFechaSolventacion, Me.colSolventadoPor, Me.colSolventacion, Me.GridColumn26, Me.colCantidad3, Me.colEstadoTraspaso, Me.colCantidad4, Me.colProductos, Me.colCantidadRecibida2, Me.colEstadoSolventaciones, Me.colEstadoIncidencias, Me.colSolventadas, Me.colTotalIncidencias})
        Me.colIDIncidencia.FieldName = "IDIncidencia"
        Me.colIDIncidencia.Visible = True
        Me.colIDProducto1.FieldName = "IDProducto"
        Me.colIDProducto1.Visible = True
        Me.colFechaIncidencia.FieldName = "FechaIncidencia"
        Me.colFechaIncidencia.Visible = True
        Me.colTipoIncidencia.FieldName = "TipoIncidencia"
        Me.colTipoIncidencia.Visible = True
        Me.colObservaciones1.FieldName = "Observaciones1"
        Me.colObservaciones1.Visible = True
        Me.colIDUser.FieldName = "IDUser"
        Me.colIDUser.Visible = True
        Me.colCantidad1.FieldName = "Cantidad"
        Me.colCantidad1.Visible = True
        Me.colCantidad2.FieldName = "Cantidad"
        Me.colCantidad2.Visible = True
        Me.colFechaSolventacion.FieldName = "FechaSolventacion"
        Me.colFechaSolventacion.Visible = True
        Me.colSolventadoPor.FieldName = "SolventadoPor"
        Me.colSolventadoPor.Visible = True
        Me.colSolventacion.FieldName = "Solventacion"
        Me.colSolventacion.Visible = True
        Me.GridColumn26.Caption = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.colCantidad3.FieldName = "Cantidad"
        Me.colCantidad3.Visible = True
        Me.colEstadoTraspaso.FieldName = "EstadoTraspaso"
        Me.colEstadoTraspaso.Visible = True
        Me.colCantidad4.FieldName = "Cantidad"
        Me.colCantidad4.Visible = True
        Me.colProductos.FieldName = "Productos"
        Me.colProductos.Visible = True
        Me.colCantidadRecibida2.FieldName = "CantidadRecibida"
        Me.colCantidadRecibida2.Visible = True
        Me.colEstadoSolventaciones.FieldName = "EstadoSolventaciones"
        Me.colEstadoSolventaciones.Visible = True
        Me.colEstadoIncidencias.FieldName = "EstadoIncidencias"
        Me.colEstadoIncidencias.Visible = True
        Me.colSolventadas.FieldName = "Solventadas"
        Me.colSolventadas.Visible = True
        Me.colTotalIncidencias.FieldName = "TotalIncidencias"
        Me.colTotalIncidencias.Visible = True
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel1.Width = 300
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2.Text = "DockPanel2"
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LectorCodigoBarraEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl2.Height = 200
        Me.panelContainer1.Text = "panelContainer1"
        Me.IncidenciasPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.IncidenciasPanel.Width = 300
        Me.IncidenciasPanel.Text = "IncidenciasPanel"
        Me.DockPanel3_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelContainer2.Text = "panelContainer2"
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2_Container.Controls.Add(Me.GridControl1)
        Me.DockPanel2_Container.Controls.Add(Me.LectorCodigoBarraEdit)
        Me.DockPanel2_Container.Controls.Add(Me.GridControl2)
        Me.IncidenciasPanel.Controls.Add(Me.DockPanel3_Container)
        Me.DockPanel3_Container.Controls.Add(Me.GridControl6)
        Me.DockPanel3_Container.Controls.Add(Me.StandaloneBarDockControl1)
        '
        'PurchaseReceiptForm2
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.IncidenciasPanel)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "PurchaseReceiptForm2"
        Me.Text = "PurchaseReceiptForm2"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LectorCodigoBarraEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents SYSAVIA As MbDataSet
    Friend WithEvents DocumentosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHechoPor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSucursalOrigen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSucursalDestino As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDDocumentoRecepcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents DetalleComprasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents colID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLote As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaCaducidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumeroSerie As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colConceptoAdic As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCantidadRecibida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValidadoPorFecha As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValidadoPor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colPendienteValidar As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents StatusLabel As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents IncidenciasPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DocumentosIncidenciasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridControl6 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView6 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDIncidencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProducto1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaIncidencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoIncidencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colObservaciones1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaSolventacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSolventadoPor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSolventacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstadoTraspaso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProductos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidadRecibida2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colEstadoSolventaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstadoIncidencias As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSolventadas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalIncidencias As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIncidencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIncidenciaSolventada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents panelContainer2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
End Class
End Namespace
