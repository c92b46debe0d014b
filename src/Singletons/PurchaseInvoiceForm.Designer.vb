Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PurchaseInvoiceForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.Fac_Fecha = New DevExpress.XtraEditors.DateEdit()
        Me.Fac_UUID = New DevExpress.XtraEditors.TextEdit()
        Me.Fac_SerieFolio = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.SYSAVIA = New ElraDor.MbDataSet()
        Me.DetalleComprasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTasaIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDDocumento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTIEPS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoCambio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colConceptoAdic = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCantidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioCosto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescuento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteCostoTotal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMoneda = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioFactura = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstadoRecepcion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.IDProductoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForIDProducto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.NombreProductoMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.ItemForNombreProducto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.IDTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.CantidadPactadaEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CostoUnitarioPactadoEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForCantidad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPrecioCosto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.colEstado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel4 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel4_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.colCantidadFactura = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDiferenciaCantidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDiferenciaPrecio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.Fac_MontoTotal = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.colCantidadRecepcionada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.panelContainer2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIDDocDetalle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEntregadoPor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalFactura = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUUID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDDocumento3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DocumentosDetalleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DescuentoPactadoEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.CostoUnitarioFacturaEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CantidadFacturaEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DescuentoFacturaEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.CostoUnitarioFacturaIVAEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CostoUnitarioPactadoIVA = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.DockPanel5 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel5_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl3 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DetalleComprasRecepcionFacturaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.panelContainer3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.colIDProducto1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreProducto1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPresentacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDDocDetalle1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidadFactura1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioFactura1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescuentoFactura = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidadValidada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioValidada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescuentoValidada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidadPactada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostoUnitarioPactado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescuentoPactado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaCaducidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFactura = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUUID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalFactura1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIngresadoAlmacen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiferencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDRecepcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.colFecha21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.Status, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem10, Me.BarButtonItem9, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem2, Me.BarButtonItem13})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup4)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem3)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem4)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem7)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem8)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem5)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem6)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem10)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem9)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem11)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem12)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem2)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem13)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.Status.Caption = "Status"
        Me.Status.Edit = Me.RepositoryItemProgressBar1
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        Me.RibbonStatusBar.ItemLinks.Add(Me.Status)
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.Add(Me.Bar1)
        Me.BarManager1.Bars.Add(Me.Bar2)
        Me.BarManager1.Bars.Add(Me.Bar3)
        Me.DockManager1.Form = Me
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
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
        Me.StandaloneBarDockControl2.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl2)
        Me.StandaloneBarDockControl3.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl3)
        Me.DetalleComprasBindingSource.DataMember = "DetalleCompras"
        Me.DetalleComprasBindingSource.DataSource = Me.SYSAVIA
        Me.DocumentosDetalleBindingSource.DataMember = "DocumentosDetalle"
        Me.DocumentosDetalleBindingSource.DataSource = Me.SYSAVIA
        Me.DetalleComprasRecepcionFacturaBindingSource.DataMember = "DetalleCompras_RecepcionFactura"
        Me.DetalleComprasRecepcionFacturaBindingSource.DataSource = Me.SYSAVIA
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.DetalleComprasBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        '
        'GridControl5
        '
        Me.GridControl5.DataSource = Me.DocumentosDetalleBindingSource
        Me.GridControl5.MainView = Me.GridView5
        Me.GridControl5.ViewCollection.Add(Me.GridView5)
        Me.GridView5.GridControl = Me.GridControl5
        '
        'GridControl2
        '
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.Add(Me.GridView2)
        Me.GridView2.GridControl = Me.GridControl2
        Me.RibbonControl.RepositoryItems.Add(Me.RepositoryItemProgressBar1)
        Me.IDProductoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DetalleComprasBindingSource, "IDProducto", True))
        Me.NombreProductoMemoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DetalleComprasBindingSource, "NombreProducto", True))
        Me.IDTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DetalleComprasBindingSource, "ID", True))
        Me.CantidadFacturaEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DetalleComprasBindingSource, "CantidadFactura", True))
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colIDProducto, Me.colNombreProducto, Me.colTasaIVA, Me.colIDDocumento, Me.colTIEPS, Me.colTipoCambio, Me.colConceptoAdic, Me.colFecha1, Me.colCantidad, Me.colPrecioCosto, Me.colDescuento, Me.colImporteCostoTotal, Me.colMoneda, Me.colPrecioFactura, Me.colEstadoRecepcion, Me.colEstado, Me.colCantidadFactura, Me.colDiferenciaCantidad, Me.colDiferenciaPrecio, Me.colCantidadRecepcionada, Me.colFecha21, Me.colFecha3, Me.colFecha4, Me.colFecha5})
        Me.colID.FieldName = "ID"
        Me.colID.Visible = True
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.Visible = True
        Me.colNombreProducto.FieldName = "NombreProducto"
        Me.colNombreProducto.Visible = True
        Me.colTasaIVA.FieldName = "TasaIVA"
        Me.colTasaIVA.Visible = True
        Me.colIDDocumento.FieldName = "IDDocumento"
        Me.colIDDocumento.Visible = True
        Me.colTIEPS.FieldName = "TIEPS"
        Me.colTIEPS.Visible = True
        Me.colTipoCambio.FieldName = "TipoCambio"
        Me.colTipoCambio.Visible = True
        Me.colConceptoAdic.FieldName = "ConceptoAdic"
        Me.colConceptoAdic.Visible = True
        Me.colFecha1.FieldName = "Fecha"
        Me.colFecha1.Visible = True
        Me.colCantidad.FieldName = "Cantidad"
        Me.colCantidad.Visible = True
        Me.colPrecioCosto.FieldName = "PrecioCosto"
        Me.colPrecioCosto.Visible = True
        Me.colDescuento.FieldName = "Descuento"
        Me.colDescuento.Visible = True
        Me.colImporteCostoTotal.FieldName = "ImporteCostoTotal"
        Me.colImporteCostoTotal.Visible = True
        Me.colMoneda.FieldName = "Moneda"
        Me.colMoneda.Visible = True
        Me.colPrecioFactura.FieldName = "PrecioFactura"
        Me.colPrecioFactura.Visible = True
        Me.colEstadoRecepcion.FieldName = "EstadoRecepcion"
        Me.colEstadoRecepcion.Visible = True
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.Visible = True
        Me.colCantidadFactura.FieldName = "CantidadFactura"
        Me.colCantidadFactura.Visible = True
        Me.colDiferenciaCantidad.FieldName = "DiferenciaCantidad"
        Me.colDiferenciaCantidad.Visible = True
        Me.colDiferenciaPrecio.FieldName = "DiferenciaPrecio"
        Me.colDiferenciaPrecio.Visible = True
        Me.colCantidadRecepcionada.FieldName = "CantidadRecepcionada"
        Me.colCantidadRecepcionada.Visible = True
        Me.colFecha21.FieldName = "Fecha"
        Me.colFecha21.Visible = True
        Me.colFecha3.FieldName = "Fecha"
        Me.colFecha3.Visible = True
        Me.colFecha4.FieldName = "Fecha"
        Me.colFecha4.Visible = True
        Me.colFecha5.FieldName = "Fecha"
        Me.colFecha5.Visible = True
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDDocDetalle, Me.colFecha2, Me.colEntregadoPor, Me.colTotalFactura, Me.colUUID, Me.colIDDocumento3})
        Me.colIDDocDetalle.FieldName = "IDDocDetalle"
        Me.colIDDocDetalle.Visible = True
        Me.colFecha2.FieldName = "Fecha"
        Me.colFecha2.Visible = True
        Me.colEntregadoPor.FieldName = "EntregadoPor"
        Me.colEntregadoPor.Visible = True
        Me.colTotalFactura.FieldName = "TotalFactura"
        Me.colTotalFactura.Visible = True
        Me.colUUID.FieldName = "UUID"
        Me.colUUID.Visible = True
        Me.colIDDocumento3.FieldName = "IDDocumento"
        Me.colIDDocumento3.Visible = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDProducto1, Me.colNombreProducto1, Me.colPresentacion, Me.colID1, Me.colIDDocDetalle1, Me.colCantidadFactura1, Me.colPrecioFactura1, Me.colCreatedBy, Me.colCreatedTime, Me.colDescuentoFactura, Me.colCantidadValidada, Me.colPrecioValidada, Me.colDescuentoValidada, Me.colCantidadPactada, Me.colCostoUnitarioPactado, Me.colDescuentoPactado, Me.colFechaCaducidad, Me.colFactura, Me.colUUID1, Me.colFecha, Me.colTotalFactura1, Me.colIngresadoAlmacen, Me.colDiferencia, Me.colIDRecepcion})
        Me.colIDProducto1.FieldName = "IDProducto"
        Me.colIDProducto1.Visible = True
        Me.colNombreProducto1.FieldName = "NombreProducto"
        Me.colNombreProducto1.Visible = True
        Me.colPresentacion.FieldName = "Presentacion"
        Me.colPresentacion.Visible = True
        Me.colID1.FieldName = "ID"
        Me.colID1.Visible = True
        Me.colIDDocDetalle1.FieldName = "IDDocDetalle"
        Me.colIDDocDetalle1.Visible = True
        Me.colCantidadFactura1.FieldName = "CantidadFactura"
        Me.colCantidadFactura1.Visible = True
        Me.colPrecioFactura1.FieldName = "PrecioFactura"
        Me.colPrecioFactura1.Visible = True
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.Visible = True
        Me.colCreatedTime.FieldName = "CreatedTime"
        Me.colCreatedTime.Visible = True
        Me.colDescuentoFactura.FieldName = "DescuentoFactura"
        Me.colDescuentoFactura.Visible = True
        Me.colCantidadValidada.FieldName = "CantidadValidada"
        Me.colCantidadValidada.Visible = True
        Me.colPrecioValidada.FieldName = "PrecioValidada"
        Me.colPrecioValidada.Visible = True
        Me.colDescuentoValidada.FieldName = "DescuentoValidada"
        Me.colDescuentoValidada.Visible = True
        Me.colCantidadPactada.FieldName = "CantidadPactada"
        Me.colCantidadPactada.Visible = True
        Me.colCostoUnitarioPactado.FieldName = "CostoUnitarioPactado"
        Me.colCostoUnitarioPactado.Visible = True
        Me.colDescuentoPactado.FieldName = "DescuentoPactado"
        Me.colDescuentoPactado.Visible = True
        Me.colFechaCaducidad.FieldName = "FechaCaducidad"
        Me.colFechaCaducidad.Visible = True
        Me.colFactura.FieldName = "Factura"
        Me.colFactura.Visible = True
        Me.colUUID1.FieldName = "UUID"
        Me.colUUID1.Visible = True
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Visible = True
        Me.colTotalFactura1.FieldName = "TotalFactura"
        Me.colTotalFactura1.Visible = True
        Me.colIngresadoAlmacen.FieldName = "IngresadoAlmacen"
        Me.colIngresadoAlmacen.Visible = True
        Me.colDiferencia.FieldName = "Diferencia"
        Me.colDiferencia.Visible = True
        Me.colIDRecepcion.FieldName = "IDRecepcion"
        Me.colIDRecepcion.Visible = True
        Me.LayoutControlItem1.Control = Me.Fac_SerieFolio
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem2.Control = Me.Fac_UUID
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem3.Control = Me.Fac_Fecha
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.ItemForIDProducto.Control = Me.IDProductoTextEdit
        Me.ItemForIDProducto.Text = "ItemForIDProducto"
        Me.ItemForNombreProducto.Control = Me.NombreProductoMemoEdit
        Me.ItemForNombreProducto.Text = "ItemForNombreProducto"
        Me.ItemForID.Control = Me.IDTextEdit
        Me.ItemForID.Text = "ItemForID"
        Me.ItemForCantidad.Control = Me.CantidadPactadaEdit
        Me.ItemForCantidad.Text = "ItemForCantidad"
        Me.ItemForPrecioCosto.Control = Me.CostoUnitarioPactadoEdit
        Me.ItemForPrecioCosto.Text = "ItemForPrecioCosto"
        Me.LayoutControlItem4.Control = Me.Fac_MontoTotal
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem5.Control = Me.DescuentoPactadoEdit
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.LayoutControlItem6.Control = Me.CantidadFacturaEdit
        Me.LayoutControlItem6.Text = "LayoutControlItem6"
        Me.LayoutControlItem7.Control = Me.CostoUnitarioFacturaEdit
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem8.Control = Me.DescuentoFacturaEdit
        Me.LayoutControlItem8.Text = "LayoutControlItem8"
        Me.LayoutControlItem9.Control = Me.CostoUnitarioPactadoIVA
        Me.LayoutControlItem9.Text = "LayoutControlItem9"
        Me.LayoutControlItem10.Control = Me.CostoUnitarioFacturaIVAEdit
        Me.LayoutControlItem10.Text = "LayoutControlItem10"
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl1.Height = 200
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DataLayoutControl1.Height = 200
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelContainer1.Text = "panelContainer1"
        Me.DockPanel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel4.Width = 140
        Me.DockPanel4.Text = "DockPanel4"
        Me.DockPanel4_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel2.Width = 140
        Me.DockPanel2.Text = "DockPanel2"
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelContainer2.Text = "panelContainer2"
        Me.DockPanel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel3.Width = 140
        Me.DockPanel3.Text = "DockPanel3"
        Me.DockPanel3_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel5.Width = 140
        Me.DockPanel5.Text = "DockPanel5"
        Me.DockPanel5_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StandaloneBarDockControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelContainer3.Text = "panelContainer3"
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1_Container.Controls.Add(Me.LayoutControl1)
        Me.DockPanel1_Container.Controls.Add(Me.StandaloneBarDockControl1)
        Me.DockPanel1_Container.Controls.Add(Me.GridControl1)
        Me.DockPanel1_Container.Controls.Add(Me.DataLayoutControl1)
        Me.DockPanel1_Container.Controls.Add(Me.StandaloneBarDockControl2)
        Me.LayoutControl1.Controls.Add(Me.Fac_Fecha)
        Me.LayoutControl1.Controls.Add(Me.Fac_UUID)
        Me.LayoutControl1.Controls.Add(Me.Fac_SerieFolio)
        Me.DataLayoutControl1.Controls.Add(Me.IDProductoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NombreProductoMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CantidadPactadaEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CostoUnitarioPactadoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Fac_MontoTotal)
        Me.DataLayoutControl1.Controls.Add(Me.DescuentoPactadoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CostoUnitarioFacturaEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CantidadFacturaEdit)
        Me.DataLayoutControl1.Controls.Add(Me.DescuentoFacturaEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CostoUnitarioFacturaIVAEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CostoUnitarioPactadoIVA)
        Me.DockPanel4.Controls.Add(Me.DockPanel4_Container)
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel3.Controls.Add(Me.DockPanel3_Container)
        Me.DockPanel3_Container.Controls.Add(Me.GridControl5)
        Me.DockPanel5.Controls.Add(Me.DockPanel5_Container)
        Me.DockPanel5_Container.Controls.Add(Me.GridControl2)
        Me.DockPanel5_Container.Controls.Add(Me.StandaloneBarDockControl3)
        '
        'PurchaseInvoiceForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.DockPanel4)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.DockPanel3)
        Me.Controls.Add(Me.DockPanel5)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "PurchaseInvoiceForm"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Fac_Fecha As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Fac_UUID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Fac_SerieFolio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents DetalleComprasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTasaIVA As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTIEPS As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoCambio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colConceptoAdic As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioCosto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteCostoTotal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMoneda As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioFactura As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstadoRecepcion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents IDProductoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDProducto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents NombreProductoMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents ItemForNombreProducto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents IDTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CantidadPactadaEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CostoUnitarioPactadoEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForCantidad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPrecioCosto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents colEstado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents colCantidadFactura As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDiferenciaCantidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDiferenciaPrecio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents Fac_MontoTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colCantidadRecepcionada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents panelContainer2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDDocDetalle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEntregadoPor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalFactura As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUUID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDDocumento3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DocumentosDetalleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DescuentoPactadoEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CostoUnitarioFacturaEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CantidadFacturaEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DescuentoFacturaEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CostoUnitarioFacturaIVAEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CostoUnitarioPactadoIVA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockPanel5 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel5_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl3 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DetalleComprasRecepcionFacturaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents panelContainer3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents colIDProducto1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreProducto1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPresentacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDDocDetalle1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidadFactura1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioFactura1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescuentoFactura As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidadValidada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioValidada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescuentoValidada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidadPactada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostoUnitarioPactado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescuentoPactado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaCaducidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFactura As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUUID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalFactura1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIngresadoAlmacen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDiferencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDRecepcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colFecha21 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
