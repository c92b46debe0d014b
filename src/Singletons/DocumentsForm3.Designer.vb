Imports MB.Utilidades
Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocumentsForm3
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form invalida a Dispose para limpiar la lista de componentes.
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
        Me.DesdeEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.HastaEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.NuevoDocBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.SYSAVIA = New ElraDor.MbDataSet()
        Me.TiposMovimientoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.EmpresaLbl = New DevExpress.XtraBars.BarStaticItem()
        Me.CargaDS = New System.ComponentModel.BackgroundWorker()
        Me.DocumentosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDDocumento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDCliente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumSuc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colConcepto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAlmacen = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCategoria1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCategoria2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaVencimiento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDObra = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDCatalogo1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDCatalogo2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colConcepto2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDPersonalizado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEncadenamiento2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDMantenimiento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteAdicional1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteAdicional2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaAprobado1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaAprobado2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNoContabilizado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colUserAprobado1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colUserAprobado2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCreatedTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImpresiones = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaFirma1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImpresiones2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaFirma2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colArea = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoMovimiento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DocumentosAdeudadosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Reportes = New ElraDor.Reportes()
        Me.BarCheckItem1 = New DevExpress.XtraBars.BarCheckItem()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSerie = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFolio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSello = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMetodoPago = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFormaPago = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDDocumento1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAdeudado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPagado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAdeudosRelacionados = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoMovimiento1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumSuc1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCliente1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreSucursal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDEmpresa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFacturas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreMovimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImporte = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCertificado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCertificadoSAT = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaTimbrado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.ResumenGlobalVentasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.colConcepto1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemButtonEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.CFDICategory = New DevExpress.XtraBars.Ribbon.RibbonPageCategory()
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage7 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.colUserAprobado4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colUserAprobado41 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colUserAprobado5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colUserAprobado3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaAprobado3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaAprobado4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaAprobado5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DefaultToolTipController1 = New DevExpress.Utils.DefaultToolTipController(Me.components)
        Me.RadialMenu1 = New DevExpress.XtraBars.Ribbon.RadialMenu()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.colImporteFacturado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem27 = New DevExpress.XtraBars.BarButtonItem()
        Me.colFacturado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem28 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.colUUIDSAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaTimbrado2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem29 = New DevExpress.XtraBars.BarButtonItem()
        Me.colDíasVencidos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVencimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaVencimiento2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor1_2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha1_2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha2_2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCondiciones2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMetodoPago2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFormaPago2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemButtonEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.BarButtonItem31 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem3 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemButtonEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colSerieFolio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem32 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem33 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem34 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem35 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem36 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem37 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem38 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem39 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage8 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem40 = New DevExpress.XtraBars.BarButtonItem()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.Hasta_Buscar1 = New DevExpress.XtraEditors.DateEdit()
        Me.Desde_Buscar1 = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.NombreCliente_Buscar1 = New DevExpress.XtraEditors.TextEdit()
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.BarButtonItem41 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem42 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonGalleryBarItem1 = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.BuscarPorCliente = New DevExpress.XtraEditors.SimpleButton()
        Me.BarButtonItem43 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup16 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.CargaDSDocumentos = New System.ComponentModel.BackgroundWorker()
        Me.MenuNuevoDocBtn = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem44 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem45 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup17 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.colFechaUltimoCobro = New DevExpress.XtraGrid.Columns.GridColumn()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.DesdeEdit, Me.HastaEdit, Me.BarButtonItem1, Me.NuevoDocBtn, Me.BarButtonItem3, Me.Status, Me.EmpresaLbl, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarCheckItem1, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarEditItem1, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem25, Me.BarButtonItem26, Me.BarButtonItem27, Me.BarButtonItem28, Me.BarButtonItem29, Me.BarEditItem2, Me.BarButtonItem31, Me.BarEditItem3, Me.BarButtonItem32, Me.BarButtonItem33, Me.BarButtonItem34, Me.BarButtonItem35, Me.BarButtonItem36, Me.BarButtonItem37, Me.BarButtonItem38, Me.BarButtonItem39, Me.BarButtonItem40, Me.BarButtonItem41, Me.BarButtonItem42, Me.RibbonGalleryBarItem1, Me.BarButtonItem43, Me.MenuNuevoDocBtn, Me.BarButtonItem2, Me.BarButtonItem44, Me.BarButtonItem45, Me.BarButtonItem23, Me.BarButtonItem24})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.Pages.Add(Me.RibbonPage2)
        Me.RibbonControl.Pages.Add(Me.RibbonPage3)
        Me.RibbonControl.Pages.Add(Me.RibbonPage4)
        Me.RibbonControl.Pages.Add(Me.RibbonPage5)
        Me.RibbonControl.Pages.Add(Me.RibbonPage6)
        Me.RibbonControl.Pages.Add(Me.RibbonPage7)
        Me.RibbonControl.Pages.Add(Me.RibbonPage8)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage2.Groups.Add(Me.RibbonPageGroup4)
        Me.RibbonPage3.Groups.Add(Me.RibbonPageGroup5)
        Me.RibbonPage4.Groups.Add(Me.RibbonPageGroup6)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup7)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup8)
        Me.RibbonPage6.Groups.Add(Me.RibbonPageGroup9)
        Me.RibbonPage7.Groups.Add(Me.RibbonPageGroup10)
        Me.RibbonPage7.Groups.Add(Me.RibbonPageGroup12)
        Me.RibbonPage8.Groups.Add(Me.RibbonPageGroup11)
        Me.RibbonPage8.Groups.Add(Me.RibbonPageGroup13)
        Me.RibbonPage8.Groups.Add(Me.RibbonPageGroup14)
        Me.RibbonPage8.Groups.Add(Me.RibbonPageGroup15)
        Me.RibbonPage8.Groups.Add(Me.RibbonPageGroup16)
        Me.RibbonPage8.Groups.Add(Me.RibbonPageGroup17)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPage2.Text = "RibbonPage2"
        Me.RibbonPage3.Text = "RibbonPage3"
        Me.RibbonPage4.Text = "RibbonPage4"
        Me.RibbonPage5.Text = "RibbonPage5"
        Me.RibbonPage6.Text = "RibbonPage6"
        Me.RibbonPage7.Text = "RibbonPage7"
        Me.RibbonPage8.Text = "RibbonPage8"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.DesdeEdit)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.HastaEdit)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.NuevoDocBtn)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarCheckItem1)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem11)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem12)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem13)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem14)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem15)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarEditItem1)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem16)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem17)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem18)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem19)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem20)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem21)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem22)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem25)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem26)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem27)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem28)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem29)
        Me.Bar3.ItemLinks.Add(Me.BarEditItem2)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem31)
        Me.Bar3.ItemLinks.Add(Me.BarEditItem3)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem32)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem33)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem34)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem35)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem36)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem37)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem38)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem39)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem40)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem41)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem42)
        Me.Bar3.ItemLinks.Add(Me.RibbonGalleryBarItem1)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem43)
        Me.Bar3.ItemLinks.Add(Me.MenuNuevoDocBtn)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem2)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem44)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem45)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem23)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem24)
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
        Me.RibbonPageGroup12.Text = "RibbonPageGroup12"
        Me.RibbonPageGroup11.Text = "RibbonPageGroup11"
        Me.RibbonPageGroup13.Text = "RibbonPageGroup13"
        Me.RibbonPageGroup14.Text = "RibbonPageGroup14"
        Me.RibbonPageGroup15.Text = "RibbonPageGroup15"
        Me.RibbonPageGroup16.Text = "RibbonPageGroup16"
        Me.RibbonPageGroup17.Text = "RibbonPageGroup17"
        Me.DesdeEdit.Caption = "DesdeEdit"
        Me.DesdeEdit.Edit = Me.RepositoryItemDateEdit1
        Me.HastaEdit.Caption = "HastaEdit"
        Me.HastaEdit.Edit = Me.RepositoryItemDateEdit2
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.NuevoDocBtn.Caption = "NuevoDocBtn"
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.Status.Caption = "Status"
        Me.Status.Edit = Me.RepositoryItemProgressBar1
        Me.EmpresaLbl.Caption = "EmpresaLbl"
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarCheckItem1.Caption = "BarCheckItem1"
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        Me.BarButtonItem14.Caption = "BarButtonItem14"
        Me.BarButtonItem15.Caption = "BarButtonItem15"
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemButtonEdit2
        Me.BarButtonItem16.Caption = "BarButtonItem16"
        Me.BarButtonItem17.Caption = "BarButtonItem17"
        Me.BarButtonItem18.Caption = "BarButtonItem18"
        Me.BarButtonItem19.Caption = "BarButtonItem19"
        Me.BarButtonItem20.Caption = "BarButtonItem20"
        Me.BarButtonItem21.Caption = "BarButtonItem21"
        Me.BarButtonItem22.Caption = "BarButtonItem22"
        Me.BarButtonItem25.Caption = "BarButtonItem25"
        Me.BarButtonItem26.Caption = "BarButtonItem26"
        Me.BarButtonItem27.Caption = "BarButtonItem27"
        Me.BarButtonItem28.Caption = "BarButtonItem28"
        Me.BarButtonItem29.Caption = "BarButtonItem29"
        Me.BarEditItem2.Caption = "BarEditItem2"
        Me.BarEditItem2.Edit = Me.RepositoryItemButtonEdit3
        Me.BarButtonItem31.Caption = "BarButtonItem31"
        Me.BarEditItem3.Caption = "BarEditItem3"
        Me.BarEditItem3.Edit = Me.RepositoryItemButtonEdit4
        Me.BarButtonItem32.Caption = "BarButtonItem32"
        Me.BarButtonItem33.Caption = "BarButtonItem33"
        Me.BarButtonItem34.Caption = "BarButtonItem34"
        Me.BarButtonItem35.Caption = "BarButtonItem35"
        Me.BarButtonItem36.Caption = "BarButtonItem36"
        Me.BarButtonItem37.Caption = "BarButtonItem37"
        Me.BarButtonItem38.Caption = "BarButtonItem38"
        Me.BarButtonItem39.Caption = "BarButtonItem39"
        Me.BarButtonItem40.Caption = "BarButtonItem40"
        Me.BarButtonItem41.Caption = "BarButtonItem41"
        Me.BarButtonItem42.Caption = "BarButtonItem42"
        Me.RibbonGalleryBarItem1.Caption = "RibbonGalleryBarItem1"
        Me.BarButtonItem43.Caption = "BarButtonItem43"
        Me.MenuNuevoDocBtn.Caption = "MenuNuevoDocBtn"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem44.Caption = "BarButtonItem44"
        Me.BarButtonItem45.Caption = "BarButtonItem45"
        Me.BarButtonItem23.Caption = "BarButtonItem23"
        Me.BarButtonItem24.Caption = "BarButtonItem24"
        Me.RibbonStatusBar.ItemLinks.Add(Me.Status)
        Me.RibbonStatusBar.ItemLinks.Add(Me.EmpresaLbl)
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.Add(Me.Bar1)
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
        Me.TiposMovimientoBindingSource.DataMember = "TiposMovimiento"
        Me.TiposMovimientoBindingSource.DataSource = Me.SYSAVIA
        Me.DocumentosBindingSource.DataMember = "Documentos"
        Me.DocumentosBindingSource.DataSource = Me.SYSAVIA
        Me.DocumentosAdeudadosBindingSource.DataMember = "DocumentosAdeudados"
        Me.DocumentosAdeudadosBindingSource.DataSource = Me.Reportes
        Me.ResumenGlobalVentasBindingSource.DataMember = "ResumenGlobalVentas"
        Me.ResumenGlobalVentasBindingSource.DataSource = Me.Reportes
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.DocumentosBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemDateEdit1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemDateEdit2)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemLookUpEdit1)
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.DocumentosAdeudadosBindingSource
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.Add(Me.GridView2)
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemButtonEdit1)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemLookUpEdit2)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemButtonEdit2)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemButtonEdit3)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemButtonEdit4)
        Me.RibbonControl.RepositoryItems.Add(Me.RepositoryItemProgressBar1)
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDDocumento, Me.colFecha, Me.colIDCliente, Me.colNumSuc, Me.colConcepto, Me.colAlmacen, Me.colEstado, Me.colCategoria1, Me.colCategoria2, Me.colNValor1, Me.colNValor2, Me.colFecha1, Me.colFecha2, Me.colFechaVencimiento, Me.colIDObra, Me.colIDCatalogo1, Me.colIDCatalogo2, Me.colConcepto2, Me.colIDPersonalizado, Me.colEncadenamiento2, Me.colCampo1, Me.colCampo2, Me.colIDMantenimiento, Me.colImporteAdicional1, Me.colImporteAdicional2, Me.colFechaAprobado1, Me.colFechaAprobado2, Me.colNoContabilizado, Me.colUserAprobado1, Me.colUserAprobado2, Me.colCreatedBy, Me.colCreatedTime, Me.colImpresiones, Me.colFechaFirma1, Me.colImpresiones2, Me.colFechaFirma2, Me.colArea, Me.colTipoMovimiento, Me.BandedGridColumn1, Me.colSerie, Me.colFolio, Me.colSello, Me.colMetodoPago, Me.colFormaPago, Me.colImporte, Me.colCertificado, Me.colCertificadoSAT, Me.colFechaTimbrado, Me.BandedGridColumn3, Me.colUserAprobado4, Me.colUserAprobado41, Me.colUserAprobado5, Me.colUserAprobado3, Me.colFechaAprobado3, Me.colFechaAprobado4, Me.colFechaAprobado5, Me.colImporteFacturado, Me.BandedGridColumn2, Me.colSerieFolio})
        Me.colIDDocumento.FieldName = "IDDocumento"
        Me.colIDDocumento.Visible = True
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Visible = True
        Me.colIDCliente.FieldName = "IDCliente"
        Me.colIDCliente.Visible = True
        Me.colNumSuc.FieldName = "NumSuc"
        Me.colNumSuc.Visible = True
        Me.colConcepto.FieldName = "Concepto"
        Me.colConcepto.Visible = True
        Me.colAlmacen.FieldName = "Almacen"
        Me.colAlmacen.Visible = True
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.Visible = True
        Me.colCategoria1.FieldName = "Categoria1"
        Me.colCategoria1.Visible = True
        Me.colCategoria2.FieldName = "Categoria2"
        Me.colCategoria2.Visible = True
        Me.colNValor1.FieldName = "NValor1"
        Me.colNValor1.Visible = True
        Me.colNValor2.FieldName = "NValor2"
        Me.colNValor2.Visible = True
        Me.colFecha1.FieldName = "Fecha"
        Me.colFecha1.Visible = True
        Me.colFecha2.FieldName = "Fecha"
        Me.colFecha2.Visible = True
        Me.colFechaVencimiento.FieldName = "FechaVencimiento"
        Me.colFechaVencimiento.Visible = True
        Me.colIDObra.FieldName = "IDObra"
        Me.colIDObra.Visible = True
        Me.colIDCatalogo1.FieldName = "IDCatalogo1"
        Me.colIDCatalogo1.Visible = True
        Me.colIDCatalogo2.FieldName = "IDCatalogo2"
        Me.colIDCatalogo2.Visible = True
        Me.colConcepto2.FieldName = "Concepto"
        Me.colConcepto2.Visible = True
        Me.colIDPersonalizado.FieldName = "IDPersonalizado"
        Me.colIDPersonalizado.Visible = True
        Me.colEncadenamiento2.FieldName = "Encadenamiento2"
        Me.colEncadenamiento2.Visible = True
        Me.colCampo1.FieldName = "Campo1"
        Me.colCampo1.Visible = True
        Me.colCampo2.FieldName = "Campo2"
        Me.colCampo2.Visible = True
        Me.colIDMantenimiento.FieldName = "IDMantenimiento"
        Me.colIDMantenimiento.Visible = True
        Me.colImporteAdicional1.FieldName = "ImporteAdicional1"
        Me.colImporteAdicional1.Visible = True
        Me.colImporteAdicional2.FieldName = "ImporteAdicional2"
        Me.colImporteAdicional2.Visible = True
        Me.colFechaAprobado1.FieldName = "FechaAprobado1"
        Me.colFechaAprobado1.Visible = True
        Me.colFechaAprobado2.FieldName = "FechaAprobado2"
        Me.colFechaAprobado2.Visible = True
        Me.colNoContabilizado.FieldName = "NoContabilizado"
        Me.colNoContabilizado.Visible = True
        Me.colUserAprobado1.FieldName = "UserAprobado1"
        Me.colUserAprobado1.Visible = True
        Me.colUserAprobado2.FieldName = "UserAprobado2"
        Me.colUserAprobado2.Visible = True
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.Visible = True
        Me.colCreatedTime.FieldName = "CreatedTime"
        Me.colCreatedTime.Visible = True
        Me.colImpresiones.FieldName = "Impresiones"
        Me.colImpresiones.Visible = True
        Me.colFechaFirma1.FieldName = "FechaFirma1"
        Me.colFechaFirma1.Visible = True
        Me.colImpresiones2.FieldName = "Impresiones"
        Me.colImpresiones2.Visible = True
        Me.colFechaFirma2.FieldName = "FechaFirma2"
        Me.colFechaFirma2.Visible = True
        Me.colArea.FieldName = "Area"
        Me.colArea.Visible = True
        Me.colTipoMovimiento.FieldName = "TipoMovimiento"
        Me.colTipoMovimiento.Visible = True
        Me.BandedGridColumn1.Caption = "BandedGridColumn1"
        Me.BandedGridColumn1.Visible = True
        Me.colSerie.FieldName = "Serie"
        Me.colSerie.Visible = True
        Me.colFolio.FieldName = "Folio"
        Me.colFolio.Visible = True
        Me.colSello.FieldName = "Sello"
        Me.colSello.Visible = True
        Me.colMetodoPago.FieldName = "MetodoPago"
        Me.colMetodoPago.Visible = True
        Me.colFormaPago.FieldName = "FormaPago"
        Me.colFormaPago.Visible = True
        Me.colImporte.FieldName = "Importe"
        Me.colImporte.Visible = True
        Me.colCertificado.FieldName = "Certificado"
        Me.colCertificado.Visible = True
        Me.colCertificadoSAT.FieldName = "CertificadoSAT"
        Me.colCertificadoSAT.Visible = True
        Me.colFechaTimbrado.FieldName = "FechaTimbrado"
        Me.colFechaTimbrado.Visible = True
        Me.BandedGridColumn3.Caption = "BandedGridColumn3"
        Me.BandedGridColumn3.Visible = True
        Me.colUserAprobado4.FieldName = "UserAprobado4"
        Me.colUserAprobado4.Visible = True
        Me.colUserAprobado41.FieldName = "UserAprobado41"
        Me.colUserAprobado41.Visible = True
        Me.colUserAprobado5.FieldName = "UserAprobado5"
        Me.colUserAprobado5.Visible = True
        Me.colUserAprobado3.FieldName = "UserAprobado3"
        Me.colUserAprobado3.Visible = True
        Me.colFechaAprobado3.FieldName = "FechaAprobado3"
        Me.colFechaAprobado3.Visible = True
        Me.colFechaAprobado4.FieldName = "FechaAprobado4"
        Me.colFechaAprobado4.Visible = True
        Me.colFechaAprobado5.FieldName = "FechaAprobado5"
        Me.colFechaAprobado5.Visible = True
        Me.colImporteFacturado.FieldName = "ImporteFacturado"
        Me.colImporteFacturado.Visible = True
        Me.BandedGridColumn2.Caption = "BandedGridColumn2"
        Me.BandedGridColumn2.Visible = True
        Me.colSerieFolio.FieldName = "SerieFolio"
        Me.colSerieFolio.Visible = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFecha3, Me.colNombreCliente, Me.colIDDocumento1, Me.colSaldo, Me.colAdeudado, Me.colPagado, Me.colAdeudosRelacionados, Me.colTipoMovimiento1, Me.colNumSuc1, Me.colIDCliente1, Me.colNombreSucursal, Me.colIDEmpresa, Me.colFacturas, Me.colNombreMovimiento, Me.colConcepto1, Me.colFacturado, Me.colUUIDSAT, Me.colFechaTimbrado2, Me.colDíasVencidos, Me.colVencimiento, Me.colFechaVencimiento2, Me.colNValor1_2, Me.colFecha1_2, Me.colFecha2_2, Me.colCondiciones2, Me.colMetodoPago2, Me.colFormaPago2, Me.colFechaUltimoCobro})
        Me.colFecha3.FieldName = "Fecha"
        Me.colFecha3.Visible = True
        Me.colNombreCliente.FieldName = "NombreCliente"
        Me.colNombreCliente.Visible = True
        Me.colIDDocumento1.FieldName = "IDDocumento"
        Me.colIDDocumento1.Visible = True
        Me.colSaldo.FieldName = "Saldo"
        Me.colSaldo.Visible = True
        Me.colAdeudado.FieldName = "Adeudado"
        Me.colAdeudado.Visible = True
        Me.colPagado.FieldName = "Pagado"
        Me.colPagado.Visible = True
        Me.colAdeudosRelacionados.FieldName = "AdeudosRelacionados"
        Me.colAdeudosRelacionados.Visible = True
        Me.colTipoMovimiento1.FieldName = "TipoMovimiento"
        Me.colTipoMovimiento1.Visible = True
        Me.colNumSuc1.FieldName = "NumSuc"
        Me.colNumSuc1.Visible = True
        Me.colIDCliente1.FieldName = "IDCliente"
        Me.colIDCliente1.Visible = True
        Me.colNombreSucursal.FieldName = "NombreSucursal"
        Me.colNombreSucursal.Visible = True
        Me.colIDEmpresa.FieldName = "IDEmpresa"
        Me.colIDEmpresa.Visible = True
        Me.colFacturas.FieldName = "Facturas"
        Me.colFacturas.Visible = True
        Me.colNombreMovimiento.FieldName = "NombreMovimiento"
        Me.colNombreMovimiento.Visible = True
        Me.colConcepto1.FieldName = "Concepto"
        Me.colConcepto1.Visible = True
        Me.colFacturado.FieldName = "Facturado"
        Me.colFacturado.Visible = True
        Me.colUUIDSAT.FieldName = "UUIDSAT"
        Me.colUUIDSAT.Visible = True
        Me.colFechaTimbrado2.FieldName = "FechaTimbrado"
        Me.colFechaTimbrado2.Visible = True
        Me.colDíasVencidos.FieldName = "DíasVencidos"
        Me.colDíasVencidos.Visible = True
        Me.colVencimiento.FieldName = "Vencimiento"
        Me.colVencimiento.Visible = True
        Me.colFechaVencimiento2.FieldName = "FechaVencimiento"
        Me.colFechaVencimiento2.Visible = True
        Me.colNValor1_2.FieldName = "NValor1_2"
        Me.colNValor1_2.Visible = True
        Me.colFecha1_2.FieldName = "Fecha1_2"
        Me.colFecha1_2.Visible = True
        Me.colFecha2_2.FieldName = "Fecha2_2"
        Me.colFecha2_2.Visible = True
        Me.colCondiciones2.FieldName = "Condiciones2"
        Me.colCondiciones2.Visible = True
        Me.colMetodoPago2.FieldName = "MetodoPago"
        Me.colMetodoPago2.Visible = True
        Me.colFormaPago2.FieldName = "FormaPago"
        Me.colFormaPago2.Visible = True
        Me.colFechaUltimoCobro.FieldName = "FechaUltimoCobro"
        Me.colFechaUltimoCobro.Visible = True
        Me.Hasta_Buscar1.Location = New System.Drawing.Point(4, 4)
        Me.Desde_Buscar1.Location = New System.Drawing.Point(4, 32)
        Me.LabelControl3.Location = New System.Drawing.Point(4, 60)
        Me.LabelControl2.Location = New System.Drawing.Point(4, 88)
        Me.LabelControl1.Location = New System.Drawing.Point(4, 116)
        Me.NombreCliente_Buscar1.Location = New System.Drawing.Point(4, 144)
        Me.BuscarPorCliente.Location = New System.Drawing.Point(4, 172)
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.XtraTabControl1.Height = 200
        Me.XtraTabPage1.Text = "XtraTabPage1"
        Me.XtraTabPage2.Text = "XtraTabPage2"
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel2.Width = 300
        Me.DockPanel2.Text = "DockPanel2"
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel1.Width = 300
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl3.Text = "LabelControl3"
        Me.LabelControl2.Text = "LabelControl2"
        Me.LabelControl1.Text = "LabelControl1"
        Me.BuscarPorCliente.Text = "BuscarPorCliente"
        Me.ClientPanel.Controls.Add(Me.GridControl1)
        Me.ClientPanel.Controls.Add(Me.XtraTabControl1)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage1)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage2)
        Me.XtraTabPage2.Controls.Add(Me.GridControl2)
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2_Container.Controls.Add(Me.NavBarControl1)
        Me.DockPanel2_Container.Controls.Add(Me.StandaloneBarDockControl1)
        Me.DockPanel2_Container.Controls.Add(Me.StandaloneBarDockControl2)
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1_Container.Controls.Add(Me.Hasta_Buscar1)
        Me.DockPanel1_Container.Controls.Add(Me.Desde_Buscar1)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl3)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl2)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl1)
        Me.DockPanel1_Container.Controls.Add(Me.NombreCliente_Buscar1)
        Me.DockPanel1_Container.Controls.Add(Me.BuscarPorCliente)
        '
        'DocumentsForm3
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "DocumentsForm3"
        Me.Text = "DocumentsForm3"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DesdeEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents HastaEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents NuevoDocBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents TiposMovimientoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents EmpresaLbl As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents CargaDS As System.ComponentModel.BackgroundWorker
    Friend WithEvents DocumentosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDCliente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumSuc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colConcepto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAlmacen As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCategoria1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCategoria2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaVencimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDObra As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDCatalogo1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDCatalogo2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colConcepto2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDPersonalizado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEncadenamiento2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDMantenimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteAdicional1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteAdicional2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaAprobado1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaAprobado2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNoContabilizado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colUserAprobado1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colUserAprobado2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreatedTime As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImpresiones As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaFirma1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImpresiones2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaFirma2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colArea As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoMovimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DocumentosAdeudadosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Reportes As ElraDor.Reportes
    Friend WithEvents BarCheckItem1 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSerie As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFolio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSello As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMetodoPago As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFormaPago As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDDocumento1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAdeudado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPagado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAdeudosRelacionados As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoMovimiento1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumSuc1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCliente1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreSucursal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDEmpresa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFacturas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporte As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCertificado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCertificadoSAT As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaTimbrado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ResumenGlobalVentasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage5 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colConcepto1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemButtonEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CFDICategory As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents RibbonPage6 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage7 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colUserAprobado4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colUserAprobado41 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colUserAprobado5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colUserAprobado3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaAprobado3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaAprobado4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaAprobado5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents DefaultToolTipController1 As DevExpress.Utils.DefaultToolTipController
    Friend WithEvents RadialMenu1 As DevExpress.XtraBars.Ribbon.RadialMenu
    Friend WithEvents BarButtonItem26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colImporteFacturado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem27 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colFacturado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem28 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents colUUIDSAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaTimbrado2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem29 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colDíasVencidos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVencimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaVencimiento2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor1_2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha1_2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha2_2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCondiciones2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMetodoPago2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFormaPago2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemButtonEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents BarButtonItem31 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem3 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemButtonEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents colSerieFolio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem32 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem33 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem34 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem35 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem36 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem37 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem38 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem39 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage8 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem40 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents Hasta_Buscar1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Desde_Buscar1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NombreCliente_Buscar1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents BarButtonItem41 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup14 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem42 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup15 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonGalleryBarItem1 As DevExpress.XtraBars.RibbonGalleryBarItem
    Friend WithEvents BuscarPorCliente As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarButtonItem43 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup16 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents CargaDSDocumentos As System.ComponentModel.BackgroundWorker
    Friend WithEvents MenuNuevoDocBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem44 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem45 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup17 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colFechaUltimoCobro As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
