Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PurchaseReceiptForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.RecepcionPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.IDProductoOCEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IDRecepcionEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.NombreProductoOCEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.NombreProductoEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CodigoBarraEdit = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.CantidadOCEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.panelContainer3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel4 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel4_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.SYSAVIA = New ElraDor.MbDataSet()
        Me.DetalleCompras_RecepcionFacturaBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DocumentosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductosRecibidosBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.colID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumeroSerie = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreProducto1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaCaducidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDDocumento2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.panelContainer2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ValidadIDSwich = New DevExpress.XtraEditors.ToggleSwitch()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.ConfirmarSwich = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.EscaneoAcumuladoSwich = New DevExpress.XtraEditors.ToggleSwitch()
        Me.IDProductoEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer1 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.Status2 = New DevExpress.XtraBars.BarStaticItem()
        Me.AlmacenesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DetalleComprasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView4 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colAlmacen = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryUbicacionLookup = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colEstado1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryEstadoLookup = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colCantidad2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCantidadNoSolicitadada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLote1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaCaducidad2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colConceptoAdic1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemImageEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.colIDProducto1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.EscanearYCapturarDetalle = New DevExpress.XtraEditors.ToggleSwitch()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.colIDRecepcion2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLoteExistencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.DocumentosDetalleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colConceptoAdic = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIngresadoAlmacen = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDiferencia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIDDocumento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDDocumentoRelacionado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreMovimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDRecepcion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFactura = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCantidadFactura = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPresentacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDDocDetalle = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colUUID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaCaducidad1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCantidadPactada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colConceptoAdic2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCreatedTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.colNumeroSerie1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDGrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProducto2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidadNoSolicitadada1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.UbicacionEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.colEstado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.colDevolucionesProveedor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.colRequisiciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstado2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.colIDDocumentoIngreso = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDDocumento3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.hideContainerLeft = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.ToggleSwitch1 = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.ToggleSwitch2 = New DevExpress.XtraEditors.ToggleSwitch()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.colConcepto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidadExedente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCantidadCaducidadCorta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.General = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colDevoluciones = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDevolucionesCortaCaducidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDevolucionesExcedente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colID_OC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.Status, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.Status2, Me.BarButtonItem9, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem18, Me.BarButtonItem17, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem23, Me.BarButtonItem24, Me.BarButtonItem25, Me.BarButtonItem10, Me.BarButtonItem26})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.Pages.Add(Me.RibbonPage2)
        Me.RibbonControl.Pages.Add(Me.RibbonPage3)
        Me.RibbonControl.Pages.Add(Me.RibbonPage4)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup4)
        Me.RibbonPage3.Groups.Add(Me.RibbonPageGroup5)
        Me.RibbonPage4.Groups.Add(Me.RibbonPageGroup6)
        Me.RibbonPage4.Groups.Add(Me.RibbonPageGroup7)
        Me.RibbonPage4.Groups.Add(Me.RibbonPageGroup8)
        Me.RibbonPage4.Groups.Add(Me.RibbonPageGroup9)
        Me.RibbonPage4.Groups.Add(Me.RibbonPageGroup10)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPage2.Text = "RibbonPage2"
        Me.RibbonPage3.Text = "RibbonPage3"
        Me.RibbonPage4.Text = "RibbonPage4"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem9)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem11)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem12)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem13)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem14)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem15)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem16)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem18)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem17)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem19)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem20)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem21)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem22)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem23)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem24)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem25)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem10)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem26)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        Me.RibbonPageGroup6.Text = "RibbonPageGroup6"
        Me.RibbonPageGroup7.Text = "RibbonPageGroup7"
        Me.RibbonPageGroup8.Text = "RibbonPageGroup8"
        Me.RibbonPageGroup9.Text = "RibbonPageGroup9"
        Me.RibbonPageGroup10.Text = "RibbonPageGroup10"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.Status.Caption = "Status"
        Me.Status.Edit = Me.RepositoryItemProgressBar1
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.Status2.Caption = "Status2"
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        Me.BarButtonItem14.Caption = "BarButtonItem14"
        Me.BarButtonItem15.Caption = "BarButtonItem15"
        Me.BarButtonItem16.Caption = "BarButtonItem16"
        Me.BarButtonItem18.Caption = "BarButtonItem18"
        Me.BarButtonItem17.Caption = "BarButtonItem17"
        Me.BarButtonItem19.Caption = "BarButtonItem19"
        Me.BarButtonItem20.Caption = "BarButtonItem20"
        Me.BarButtonItem21.Caption = "BarButtonItem21"
        Me.BarButtonItem22.Caption = "BarButtonItem22"
        Me.BarButtonItem23.Caption = "BarButtonItem23"
        Me.BarButtonItem24.Caption = "BarButtonItem24"
        Me.BarButtonItem25.Caption = "BarButtonItem25"
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        Me.BarButtonItem26.Caption = "BarButtonItem26"
        Me.RibbonStatusBar.ItemLinks.Add(Me.Status)
        Me.RibbonStatusBar.ItemLinks.Add(Me.Status2)
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.Add(Me.Bar1)
        Me.BarManager1.Bars.Add(Me.Bar2)
        Me.DockManager1.Form = Me
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.DetalleCompras_RecepcionFacturaBinding.DataSource = Me.SYSAVIA
        Me.DocumentosBindingSource.DataMember = "Documentos"
        Me.DocumentosBindingSource.DataSource = Me.SYSAVIA
        Me.ProductosRecibidosBinding.DataSource = Me.SYSAVIA
        Me.AlmacenesBindingSource.DataMember = "Almacenes"
        Me.AlmacenesBindingSource.DataSource = Me.SYSAVIA
        Me.DetalleComprasBindingSource.DataMember = "DetalleCompras"
        Me.DetalleComprasBindingSource.DataSource = Me.SYSAVIA
        Me.DocumentosDetalleBindingSource.DataMember = "DocumentosDetalle"
        Me.DocumentosDetalleBindingSource.DataSource = Me.SYSAVIA
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.DocumentosBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.DetalleComprasBindingSource
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.ViewCollection.Add(Me.GridView3)
        Me.GridView3.GridControl = Me.GridControl3
        '
        'GridControl4
        '
        Me.GridControl4.DataSource = Me.DocumentosDetalleBindingSource
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.ViewCollection.Add(Me.GridView4)
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridControl4.RepositoryItems.Add(Me.RepositoryUbicacionLookup)
        Me.GridControl4.RepositoryItems.Add(Me.RepositoryEstadoLookup)
        Me.GridControl4.RepositoryItems.Add(Me.RepositoryItemImageEdit1)
        Me.GridControl4.RepositoryItems.Add(Me.RepositoryItemDateEdit1)
        '
        'GridControl2
        '
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.Add(Me.GridView2)
        Me.GridView2.GridControl = Me.GridControl2
        Me.RibbonControl.RepositoryItems.Add(Me.RepositoryItemProgressBar1)
        Me.NombreProductoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DetalleComprasBindingSource, "NombreProducto", True))
        Me.IDProductoEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.DetalleComprasBindingSource, "IDProducto", True))
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID1, Me.colCantidad1, Me.colNumeroSerie, Me.colLote, Me.colNombreProducto1, Me.colFechaCaducidad, Me.colIDDocumento2, Me.colIDRecepcion2, Me.colLoteExistencia})
        Me.colID1.FieldName = "ID"
        Me.colID1.Visible = True
        Me.colCantidad1.FieldName = "Cantidad1"
        Me.colCantidad1.Visible = True
        Me.colNumeroSerie.FieldName = "NumeroSerie"
        Me.colNumeroSerie.Visible = True
        Me.colLote.FieldName = "Lote"
        Me.colLote.Visible = True
        Me.colNombreProducto1.FieldName = "NombreProducto"
        Me.colNombreProducto1.Visible = True
        Me.colFechaCaducidad.FieldName = "FechaCaducidad"
        Me.colFechaCaducidad.Visible = True
        Me.colIDDocumento2.FieldName = "IDDocumento"
        Me.colIDDocumento2.Visible = True
        Me.colIDRecepcion2.FieldName = "IDRecepcion"
        Me.colIDRecepcion2.Visible = True
        Me.colLoteExistencia.FieldName = "LoteExistencia"
        Me.colLoteExistencia.Visible = True
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAlmacen, Me.colEstado1, Me.colCantidad2, Me.colCantidadNoSolicitadada, Me.colLote1, Me.colFechaCaducidad2, Me.colConceptoAdic1, Me.colIDProducto1, Me.colConceptoAdic, Me.colIngresadoAlmacen, Me.colDiferencia, Me.colIDRecepcion, Me.colFactura, Me.colIDProducto, Me.colNombreProducto, Me.colCantidadFactura, Me.colPresentacion, Me.colIDDocDetalle, Me.colUUID, Me.colFechaCaducidad1, Me.colID, Me.colCantidadPactada, Me.colConceptoAdic2, Me.colCreatedBy, Me.colCreatedTime, Me.colFecha1, Me.colNumeroSerie1, Me.colEstado, Me.colIDDocumentoIngreso, Me.colIDDocumento3, Me.colCantidadExedente, Me.colCantidadCaducidadCorta, Me.colDevoluciones, Me.colDevolucionesCortaCaducidad, Me.colDevolucionesExcedente})
        Me.colAlmacen.FieldName = "Almacen"
        Me.colAlmacen.Visible = True
        Me.colEstado1.FieldName = "Estado"
        Me.colEstado1.Visible = True
        Me.colCantidad2.FieldName = "Cantidad2"
        Me.colCantidad2.Visible = True
        Me.colCantidadNoSolicitadada.FieldName = "CantidadNoSolicitadada"
        Me.colCantidadNoSolicitadada.Visible = True
        Me.colLote1.FieldName = "Lote"
        Me.colLote1.Visible = True
        Me.colFechaCaducidad2.FieldName = "FechaCaducidad"
        Me.colFechaCaducidad2.Visible = True
        Me.colConceptoAdic1.FieldName = "ConceptoAdic"
        Me.colConceptoAdic1.Visible = True
        Me.colIDProducto1.FieldName = "IDProducto"
        Me.colIDProducto1.Visible = True
        Me.colConceptoAdic.FieldName = "ConceptoAdic"
        Me.colConceptoAdic.Visible = True
        Me.colIngresadoAlmacen.FieldName = "IngresadoAlmacen"
        Me.colIngresadoAlmacen.Visible = True
        Me.colDiferencia.FieldName = "Diferencia"
        Me.colDiferencia.Visible = True
        Me.colIDRecepcion.FieldName = "IDRecepcion"
        Me.colIDRecepcion.Visible = True
        Me.colFactura.FieldName = "Factura"
        Me.colFactura.Visible = True
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.Visible = True
        Me.colNombreProducto.FieldName = "NombreProducto"
        Me.colNombreProducto.Visible = True
        Me.colCantidadFactura.FieldName = "CantidadFactura"
        Me.colCantidadFactura.Visible = True
        Me.colPresentacion.FieldName = "Presentacion"
        Me.colPresentacion.Visible = True
        Me.colIDDocDetalle.FieldName = "IDDocDetalle"
        Me.colIDDocDetalle.Visible = True
        Me.colUUID.FieldName = "UUID"
        Me.colUUID.Visible = True
        Me.colFechaCaducidad1.FieldName = "FechaCaducidad"
        Me.colFechaCaducidad1.Visible = True
        Me.colID.FieldName = "ID"
        Me.colID.Visible = True
        Me.colCantidadPactada.FieldName = "CantidadPactada"
        Me.colCantidadPactada.Visible = True
        Me.colConceptoAdic2.FieldName = "ConceptoAdic"
        Me.colConceptoAdic2.Visible = True
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.Visible = True
        Me.colCreatedTime.FieldName = "CreatedTime"
        Me.colCreatedTime.Visible = True
        Me.colFecha1.FieldName = "Fecha"
        Me.colFecha1.Visible = True
        Me.colNumeroSerie1.FieldName = "NumeroSerie"
        Me.colNumeroSerie1.Visible = True
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.Visible = True
        Me.colIDDocumentoIngreso.FieldName = "IDDocumentoIngreso"
        Me.colIDDocumentoIngreso.Visible = True
        Me.colIDDocumento3.FieldName = "IDDocumento"
        Me.colIDDocumento3.Visible = True
        Me.colCantidadExedente.FieldName = "CantidadExedente"
        Me.colCantidadExedente.Visible = True
        Me.colCantidadCaducidadCorta.FieldName = "CantidadCaducidadCorta"
        Me.colCantidadCaducidadCorta.Visible = True
        Me.colDevoluciones.FieldName = "Devoluciones"
        Me.colDevoluciones.Visible = True
        Me.colDevolucionesCortaCaducidad.FieldName = "DevolucionesCortaCaducidad"
        Me.colDevolucionesCortaCaducidad.Visible = True
        Me.colDevolucionesExcedente.FieldName = "DevolucionesExcedente"
        Me.colDevolucionesExcedente.Visible = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDDocumento, Me.colIDDocumentoRelacionado, Me.colNombreMovimiento, Me.colFecha, Me.colIDGrupo, Me.colIDProducto2, Me.colCantidadNoSolicitadada1, Me.colDevolucionesProveedor, Me.colRequisiciones, Me.colEstado2, Me.colConcepto, Me.colID_OC, Me.GridColumn1})
        Me.colIDDocumento.FieldName = "IDDocumento"
        Me.colIDDocumento.Visible = True
        Me.colIDDocumentoRelacionado.FieldName = "IDDocumentoRelacionado"
        Me.colIDDocumentoRelacionado.Visible = True
        Me.colNombreMovimiento.FieldName = "NombreMovimiento"
        Me.colNombreMovimiento.Visible = True
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Visible = True
        Me.colIDGrupo.FieldName = "IDGrupo"
        Me.colIDGrupo.Visible = True
        Me.colIDProducto2.FieldName = "IDProducto"
        Me.colIDProducto2.Visible = True
        Me.colCantidadNoSolicitadada1.FieldName = "CantidadNoSolicitadada"
        Me.colCantidadNoSolicitadada1.Visible = True
        Me.colDevolucionesProveedor.FieldName = "DevolucionesProveedor"
        Me.colDevolucionesProveedor.Visible = True
        Me.colRequisiciones.FieldName = "Requisiciones"
        Me.colRequisiciones.Visible = True
        Me.colEstado2.FieldName = "Estado"
        Me.colEstado2.Visible = True
        Me.colConcepto.FieldName = "Concepto"
        Me.colConcepto.Visible = True
        Me.colID_OC.FieldName = "ID_OC"
        Me.colID_OC.Visible = True
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.LayoutControl1.Root = Me.Root
        Me.Root.Items.Add(Me.LayoutControlItem1)
        Me.LayoutControlItem1.Control = Me.IDRecepcionEdit
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.Root.Items.Add(Me.LayoutControlItem2)
        Me.LayoutControlItem2.Control = Me.IDProductoOCEdit
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.Root.Items.Add(Me.LayoutControlItem3)
        Me.LayoutControlItem3.Control = Me.NombreProductoOCEdit
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.Root.Items.Add(Me.LayoutControlItem8)
        Me.LayoutControlItem8.Control = Me.CodigoBarraEdit
        Me.LayoutControlItem8.Text = "LayoutControlItem8"
        Me.Root.Items.Add(Me.LayoutControlItem9)
        Me.LayoutControlItem9.Control = Me.NombreProductoEdit
        Me.LayoutControlItem9.Text = "LayoutControlItem9"
        Me.Root.Items.Add(Me.LayoutControlItem10)
        Me.LayoutControlItem10.Control = Me.CantidadOCEdit
        Me.LayoutControlItem10.Text = "LayoutControlItem10"
        Me.Root.Items.Add(Me.LayoutControlItem13)
        Me.LayoutControlItem13.Control = Me.IDProductoEdit
        Me.LayoutControlItem13.Text = "LayoutControlItem13"
        Me.Root.Items.Add(Me.LayoutControlItem16)
        Me.LayoutControlItem16.Control = Me.LabelControl4
        Me.LayoutControlItem16.Text = "LayoutControlItem16"
        Me.Root.Items.Add(Me.LayoutControlItem4)
        Me.LayoutControlItem4.Control = Me.UbicacionEdit
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel1.Width = 140
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecepcionPanel.Text = "RecepcionPanel"
        Me.DockPanel3_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelContainer3.Text = "panelContainer3"
        Me.DockPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel4.Text = "DockPanel4"
        Me.DockPanel4_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl3.Height = 200
        Me.panelContainer2.Dock = System.Windows.Forms.DockStyle.Right
        Me.panelContainer2.Width = 140
        Me.panelContainer2.Text = "panelContainer2"
        Me.LabelControl1.Text = "LabelControl1"
        Me.LabelControl2.Text = "LabelControl2"
        Me.LabelControl3.Text = "LabelControl3"
        Me.DockPanel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel3.Width = 140
        Me.DockPanel3.Text = "DockPanel3"
        Me.ControlContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl4.Text = "LabelControl4"
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton1.Text = "SimpleButton1"
        Me.panelContainer1.Text = "panelContainer1"
        Me.DockPanel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel2.Width = 140
        Me.DockPanel2.Text = "DockPanel2"
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl5.Text = "LabelControl5"
        Me.LabelControl6.Text = "LabelControl6"
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel3.Controls.Add(Me.DockPanel3_Container)
        Me.DockPanel3_Container.Controls.Add(Me.LayoutControl1)
        Me.LayoutControl1.Controls.Add(Me.IDProductoOCEdit)
        Me.LayoutControl1.Controls.Add(Me.IDRecepcionEdit)
        Me.LayoutControl1.Controls.Add(Me.NombreProductoOCEdit)
        Me.LayoutControl1.Controls.Add(Me.NombreProductoEdit)
        Me.LayoutControl1.Controls.Add(Me.CodigoBarraEdit)
        Me.LayoutControl1.Controls.Add(Me.CantidadOCEdit)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.ValidadIDSwich)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2)
        Me.LayoutControl1.Controls.Add(Me.ConfirmarSwich)
        Me.LayoutControl1.Controls.Add(Me.LabelControl3)
        Me.LayoutControl1.Controls.Add(Me.EscaneoAcumuladoSwich)
        Me.LayoutControl1.Controls.Add(Me.IDProductoEdit)
        Me.LayoutControl1.Controls.Add(Me.LabelControl4)
        Me.LayoutControl1.Controls.Add(Me.EscanearYCapturarDetalle)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton1)
        Me.LayoutControl1.Controls.Add(Me.UbicacionEdit)
        Me.LayoutControl1.Controls.Add(Me.LabelControl5)
        Me.LayoutControl1.Controls.Add(Me.ToggleSwitch1)
        Me.LayoutControl1.Controls.Add(Me.LabelControl6)
        Me.LayoutControl1.Controls.Add(Me.ToggleSwitch2)
        Me.DockPanel4.Controls.Add(Me.DockPanel4_Container)
        Me.DockPanel4_Container.Controls.Add(Me.GridControl1)
        Me.DockPanel4_Container.Controls.Add(Me.GridControl3)
        Me.panelContainer2.Controls.Add(Me.ControlContainer1)
        Me.ControlContainer1.Controls.Add(Me.GridControl4)
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2_Container.Controls.Add(Me.GridControl2)
        Me.DockPanel2_Container.Controls.Add(Me.StandaloneBarDockControl1)
        '
        'PurchaseReceiptForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.DockPanel4)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.panelContainer2)
        Me.Controls.Add(Me.DockPanel3)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "PurchaseReceiptForm"
        Me.Text = "PurchaseReceiptForm"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents RecepcionPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents IDProductoOCEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDRecepcionEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents NombreProductoOCEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents NombreProductoEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CodigoBarraEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CantidadOCEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents panelContainer3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents DetalleCompras_RecepcionFacturaBinding As System.Windows.Forms.BindingSource
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DocumentosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductosRecibidosBinding As System.Windows.Forms.BindingSource
    Friend WithEvents colID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumeroSerie As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreProducto1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaCaducidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDDocumento2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents panelContainer2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ValidadIDSwich As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ConfirmarSwich As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EscaneoAcumuladoSwich As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents IDProductoEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer1 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Status2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents AlmacenesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DetalleComprasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colAlmacen As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryUbicacionLookup As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colEstado1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryEstadoLookup As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colCantidad2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCantidadNoSolicitadada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLote1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaCaducidad2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colConceptoAdic1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemImageEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemImageEdit
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents colIDProducto1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents EscanearYCapturarDetalle As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colIDRecepcion2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLoteExistencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DocumentosDetalleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colConceptoAdic As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIngresadoAlmacen As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDiferencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDDocumentoRelacionado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDRecepcion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFactura As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCantidadFactura As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPresentacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDDocDetalle As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colUUID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaCaducidad1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCantidadPactada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colConceptoAdic2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreatedTime As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colNumeroSerie1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProducto2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidadNoSolicitadada1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents UbicacionEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents colEstado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colDevolucionesProveedor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colRequisiciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colIDDocumentoIngreso As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDDocumento3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents hideContainerLeft As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ToggleSwitch1 As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ToggleSwitch2 As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colConcepto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidadExedente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCantidadCaducidadCorta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents General As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand8 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colDevoluciones As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDevolucionesCortaCaducidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDevolucionesExcedente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colID_OC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
