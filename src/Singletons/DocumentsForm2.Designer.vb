Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DocumentsForm2
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If (components IsNot Nothing) Then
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
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.SYSAVIA = New ElraDor.MbDataSet()
        Me.DocumentosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ProveedoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.SucursalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.TiposMovimientoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DesdeEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.HastaEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.AlmacenesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.CargaDS = New System.ComponentModel.BackgroundWorker()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.RepositoryItemLookUpEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemLookUpEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.ClientesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ExistenciasProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Reportes = New ElraDor.Reportes()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.Empresalbl = New DevExpress.XtraBars.BarStaticItem()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DocumentosAdeudadosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colFecha1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDDocumento1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAdeudo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModificaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPagos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreMovimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colConcepto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.RequisicionesPage = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.OrdenCompraPage = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.ComprasPage = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colIDDocumento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDProveedor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDCliente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumSuc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoMovimiento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colArea = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAlmacen = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDPersonalizado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaAprobado1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCategoria1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCategoria2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCampo2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colUserAprobado1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colUserAprobado2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRelacionadoCon = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.colConcepto1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.ButtonEdit1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.ImageCollection2 = New DevExpress.Utils.ImageCollection()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.ButtonEdit3 = New DevExpress.XtraEditors.ButtonEdit()
        Me.ButtonEdit2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ImporteComprobadoCol = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem27 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem28 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem29 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem30 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonGalleryBarItem1 = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.hideContainerLeft = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.SchedulerStorage1 = New DevExpress.XtraScheduler.SchedulerStorage()
        Me.BarButtonItem31 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem32 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup17 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem33 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem34 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem35 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup18 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem36 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem37 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup19 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem38 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem39 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup20 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup21 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem40 = New DevExpress.XtraBars.BarButtonItem()
        Me.AutorizacionesTabPage = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup16 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem41 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem42 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem43 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem44 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem45 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup22 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem46 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem47 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem48 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup24 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem50 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem51 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem52 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem53 = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem54 = New DevExpress.XtraBars.BarButtonItem()
        Me.AutorizarEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemButtonEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.BarButtonItem55 = New DevExpress.XtraBars.BarButtonItem()
        Me.ImporteCol = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem49 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup23 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colPagado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BarButtonItem56 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem57 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem58 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup25 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.DesdeEdit, Me.HastaEdit, Me.BarButtonItem3, Me.Status, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem8, Me.BarButtonItem9, Me.Empresalbl, Me.BarButtonItem11, Me.BarButtonItem7, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem21, Me.BarEditItem2, Me.BarButtonItem22, Me.BarButtonItem23, Me.BarButtonItem10, Me.BarButtonItem25, Me.BarButtonItem26, Me.BarButtonItem27, Me.BarButtonItem28, Me.BarButtonItem29, Me.BarButtonItem30, Me.RibbonGalleryBarItem1, Me.BarButtonItem31, Me.BarButtonItem32, Me.BarButtonItem33, Me.BarButtonItem34, Me.BarButtonItem35, Me.BarButtonItem36, Me.BarButtonItem37, Me.BarButtonItem38, Me.BarButtonItem39, Me.BarButtonItem40, Me.BarButtonItem41, Me.BarButtonItem42, Me.BarButtonItem43, Me.BarButtonItem44, Me.BarButtonItem45, Me.BarButtonItem46, Me.BarButtonItem47, Me.BarButtonItem48, Me.BarButtonItem50, Me.BarButtonItem51, Me.BarButtonItem52, Me.BarButtonItem53, Me.BarStaticItem1, Me.BarButtonItem54, Me.AutorizarEdit, Me.BarButtonItem55, Me.BarButtonItem24, Me.BarButtonItem49, Me.BarButtonItem56, Me.BarButtonItem57, Me.BarButtonItem58, Me.BarButtonItem20})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.Pages.Add(Me.RibbonPage2)
        Me.RibbonControl.Pages.Add(Me.RibbonPage3)
        Me.RibbonControl.Pages.Add(Me.RequisicionesPage)
        Me.RibbonControl.Pages.Add(Me.OrdenCompraPage)
        Me.RibbonControl.Pages.Add(Me.ComprasPage)
        Me.RibbonControl.Pages.Add(Me.RibbonPage4)
        Me.RibbonControl.Pages.Add(Me.RibbonPage5)
        Me.RibbonControl.Pages.Add(Me.AutorizacionesTabPage)
        Me.RibbonControl.Pages.Add(Me.RibbonPage6)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage2.Groups.Add(Me.RibbonPageGroup4)
        Me.RibbonPage2.Groups.Add(Me.RibbonPageGroup6)
        Me.RibbonPage3.Groups.Add(Me.RibbonPageGroup7)
        Me.RibbonPage3.Groups.Add(Me.RibbonPageGroup8)
        Me.RequisicionesPage.Groups.Add(Me.RibbonPageGroup9)
        Me.OrdenCompraPage.Groups.Add(Me.RibbonPageGroup5)
        Me.OrdenCompraPage.Groups.Add(Me.RibbonPageGroup10)
        Me.ComprasPage.Groups.Add(Me.RibbonPageGroup11)
        Me.ComprasPage.Groups.Add(Me.RibbonPageGroup12)
        Me.ComprasPage.Groups.Add(Me.RibbonPageGroup13)
        Me.ComprasPage.Groups.Add(Me.RibbonPageGroup14)
        Me.RibbonPage4.Groups.Add(Me.RibbonPageGroup15)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup17)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup18)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup19)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup20)
        Me.RibbonPage5.Groups.Add(Me.RibbonPageGroup21)
        Me.AutorizacionesTabPage.Groups.Add(Me.RibbonPageGroup16)
        Me.RibbonPage6.Groups.Add(Me.RibbonPageGroup22)
        Me.RibbonPage6.Groups.Add(Me.RibbonPageGroup24)
        Me.RibbonPage6.Groups.Add(Me.RibbonPageGroup23)
        Me.RibbonPage6.Groups.Add(Me.RibbonPageGroup25)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPage2.Text = "RibbonPage2"
        Me.RibbonPage3.Text = "RibbonPage3"
        Me.RequisicionesPage.Text = "RequisicionesPage"
        Me.OrdenCompraPage.Text = "OrdenCompraPage"
        Me.ComprasPage.Text = "ComprasPage"
        Me.RibbonPage4.Text = "RibbonPage4"
        Me.RibbonPage5.Text = "RibbonPage5"
        Me.AutorizacionesTabPage.Text = "AutorizacionesTabPage"
        Me.RibbonPage6.Text = "RibbonPage6"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.DesdeEdit)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.HastaEdit)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem11)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem12)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem13)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem14)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem15)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem16)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem17)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem18)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem19)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem21)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarEditItem2)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem22)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem23)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem25)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem26)
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem27)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem28)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem29)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem30)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.RibbonGalleryBarItem1)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem31)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem32)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem33)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem34)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem35)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem36)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem37)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.BarButtonItem38)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.BarButtonItem39)
        Me.RibbonPageGroup21.ItemLinks.Add(Me.BarButtonItem40)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem41)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem42)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem43)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem44)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem45)
        Me.RibbonPageGroup22.ItemLinks.Add(Me.BarButtonItem46)
        Me.RibbonPageGroup22.ItemLinks.Add(Me.BarButtonItem47)
        Me.RibbonPageGroup22.ItemLinks.Add(Me.BarButtonItem48)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem50)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem51)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem52)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem53)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem54)
        Me.Bar2.ItemLinks.Add(Me.AutorizarEdit)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem55)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem24)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem49)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem56)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem57)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem58)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem20)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        Me.RibbonPageGroup6.Text = "RibbonPageGroup6"
        Me.RibbonPageGroup7.Text = "RibbonPageGroup7"
        Me.RibbonPageGroup8.Text = "RibbonPageGroup8"
        Me.RibbonPageGroup9.Text = "RibbonPageGroup9"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        Me.RibbonPageGroup10.Text = "RibbonPageGroup10"
        Me.RibbonPageGroup11.Text = "RibbonPageGroup11"
        Me.RibbonPageGroup12.Text = "RibbonPageGroup12"
        Me.RibbonPageGroup13.Text = "RibbonPageGroup13"
        Me.RibbonPageGroup14.Text = "RibbonPageGroup14"
        Me.RibbonPageGroup15.Text = "RibbonPageGroup15"
        Me.RibbonPageGroup17.Text = "RibbonPageGroup17"
        Me.RibbonPageGroup18.Text = "RibbonPageGroup18"
        Me.RibbonPageGroup19.Text = "RibbonPageGroup19"
        Me.RibbonPageGroup20.Text = "RibbonPageGroup20"
        Me.RibbonPageGroup21.Text = "RibbonPageGroup21"
        Me.RibbonPageGroup16.Text = "RibbonPageGroup16"
        Me.RibbonPageGroup22.Text = "RibbonPageGroup22"
        Me.RibbonPageGroup24.Text = "RibbonPageGroup24"
        Me.RibbonPageGroup23.Text = "RibbonPageGroup23"
        Me.RibbonPageGroup25.Text = "RibbonPageGroup25"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.DesdeEdit.Caption = "DesdeEdit"
        Me.DesdeEdit.Edit = Me.RepositoryItemDateEdit1
        Me.HastaEdit.Caption = "HastaEdit"
        Me.HastaEdit.Edit = Me.RepositoryItemDateEdit2
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.Status.Caption = "Status"
        Me.Status.Edit = Me.RepositoryItemProgressBar1
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        Me.Empresalbl.Caption = "Empresalbl"
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        Me.BarButtonItem14.Caption = "BarButtonItem14"
        Me.BarButtonItem15.Caption = "BarButtonItem15"
        Me.BarButtonItem16.Caption = "BarButtonItem16"
        Me.BarButtonItem17.Caption = "BarButtonItem17"
        Me.BarButtonItem18.Caption = "BarButtonItem18"
        Me.BarButtonItem19.Caption = "BarButtonItem19"
        Me.BarButtonItem21.Caption = "BarButtonItem21"
        Me.BarEditItem2.Caption = "BarEditItem2"
        Me.BarEditItem2.Edit = Me.RepositoryItemButtonEdit1
        Me.BarButtonItem22.Caption = "BarButtonItem22"
        Me.BarButtonItem23.Caption = "BarButtonItem23"
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        Me.BarButtonItem25.Caption = "BarButtonItem25"
        Me.BarButtonItem26.Caption = "BarButtonItem26"
        Me.BarButtonItem27.Caption = "BarButtonItem27"
        Me.BarButtonItem28.Caption = "BarButtonItem28"
        Me.BarButtonItem29.Caption = "BarButtonItem29"
        Me.BarButtonItem30.Caption = "BarButtonItem30"
        Me.RibbonGalleryBarItem1.Caption = "RibbonGalleryBarItem1"
        Me.BarButtonItem31.Caption = "BarButtonItem31"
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
        Me.BarButtonItem43.Caption = "BarButtonItem43"
        Me.BarButtonItem44.Caption = "BarButtonItem44"
        Me.BarButtonItem45.Caption = "BarButtonItem45"
        Me.BarButtonItem46.Caption = "BarButtonItem46"
        Me.BarButtonItem47.Caption = "BarButtonItem47"
        Me.BarButtonItem48.Caption = "BarButtonItem48"
        Me.BarButtonItem50.Caption = "BarButtonItem50"
        Me.BarButtonItem51.Caption = "BarButtonItem51"
        Me.BarButtonItem52.Caption = "BarButtonItem52"
        Me.BarButtonItem53.Caption = "BarButtonItem53"
        Me.BarStaticItem1.Caption = "BarStaticItem1"
        Me.BarButtonItem54.Caption = "BarButtonItem54"
        Me.AutorizarEdit.Caption = "AutorizarEdit"
        Me.AutorizarEdit.Edit = Me.RepositoryItemButtonEdit2
        Me.BarButtonItem55.Caption = "BarButtonItem55"
        Me.BarButtonItem24.Caption = "BarButtonItem24"
        Me.BarButtonItem49.Caption = "BarButtonItem49"
        Me.BarButtonItem56.Caption = "BarButtonItem56"
        Me.BarButtonItem57.Caption = "BarButtonItem57"
        Me.BarButtonItem58.Caption = "BarButtonItem58"
        Me.BarButtonItem20.Caption = "BarButtonItem20"
        Me.RibbonStatusBar.ItemLinks.Add(Me.Status)
        Me.RibbonStatusBar.ItemLinks.Add(Me.Empresalbl)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem1)
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.Add(Me.Bar1)
        Me.BarManager1.Bars.Add(Me.Bar2)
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
        Me.DocumentosBindingSource.DataMember = "Documentos"
        Me.DocumentosBindingSource.DataSource = Me.SYSAVIA
        Me.ProveedoresBindingSource.DataMember = "Proveedores"
        Me.ProveedoresBindingSource.DataSource = Me.SYSAVIA
        Me.SucursalesBindingSource.DataMember = "Sucursales"
        Me.SucursalesBindingSource.DataSource = Me.SYSAVIA
        Me.TiposMovimientoBindingSource.DataMember = "TiposMovimiento"
        Me.TiposMovimientoBindingSource.DataSource = Me.SYSAVIA
        Me.AlmacenesBindingSource.DataMember = "Almacenes"
        Me.AlmacenesBindingSource.DataSource = Me.SYSAVIA
        Me.ClientesBindingSource.DataMember = "Clientes"
        Me.ClientesBindingSource.DataSource = Me.SYSAVIA
        Me.ExistenciasProductosBindingSource.DataMember = "ExistenciasProductos"
        Me.ExistenciasProductosBindingSource.DataSource = Me.Reportes
        Me.DocumentosAdeudadosBindingSource.DataMember = "DocumentosAdeudados"
        Me.DocumentosAdeudadosBindingSource.DataSource = Me.Reportes
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.DocumentosBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemLookUpEdit1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemLookUpEdit2)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemLookUpEdit3)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemDateEdit1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemDateEdit2)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemLookUpEdit4)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemLookUpEdit5)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemComboBox1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemLookUpEdit6)
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.ClientesBindingSource
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.Add(Me.GridView2)
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemButtonEdit1)
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemButtonEdit2)
        Me.RibbonControl.RepositoryItems.Add(Me.RepositoryItemProgressBar1)
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFecha1, Me.colNombreCliente, Me.colIDDocumento1, Me.colAdeudo, Me.colModificaciones, Me.colPagos, Me.colSaldo, Me.colNombreMovimiento, Me.colConcepto, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn1, Me.GridColumn2})
        Me.colFecha1.FieldName = "Fecha"
        Me.colFecha1.Visible = True
        Me.colNombreCliente.FieldName = "NombreCliente"
        Me.colNombreCliente.Visible = True
        Me.colIDDocumento1.FieldName = "IDDocumento"
        Me.colIDDocumento1.Visible = True
        Me.colAdeudo.FieldName = "Adeudo"
        Me.colAdeudo.Visible = True
        Me.colModificaciones.FieldName = "Modificaciones"
        Me.colModificaciones.Visible = True
        Me.colPagos.FieldName = "Pagos"
        Me.colPagos.Visible = True
        Me.colSaldo.FieldName = "Saldo"
        Me.colSaldo.Visible = True
        Me.colNombreMovimiento.FieldName = "NombreMovimiento"
        Me.colNombreMovimiento.Visible = True
        Me.colConcepto.FieldName = "Concepto"
        Me.colConcepto.Visible = True
        Me.GridColumn4.Caption = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn5.Caption = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn6.Caption = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn2.Caption = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDDocumento, Me.colIDProveedor, Me.colIDCliente, Me.colNumSuc, Me.colTipoMovimiento, Me.colArea, Me.colAlmacen, Me.colFecha, Me.colIDPersonalizado, Me.colFechaAprobado1, Me.GridColumn3, Me.colEstado, Me.colCategoria1, Me.colCategoria2, Me.colCampo1, Me.colCampo2, Me.colNValor1, Me.colNValor2, Me.colUserAprobado1, Me.colUserAprobado2, Me.BandedGridColumn1, Me.BandedGridColumn2, Me.BandedGridColumn4, Me.colRelacionadoCon, Me.colConcepto1, Me.BandedGridColumn5, Me.ImporteComprobadoCol, Me.ImporteCol, Me.colPagado})
        Me.colIDDocumento.FieldName = "IDDocumento"
        Me.colIDDocumento.Visible = True
        Me.colIDProveedor.FieldName = "IDProveedor"
        Me.colIDProveedor.Visible = True
        Me.colIDCliente.FieldName = "IDCliente"
        Me.colIDCliente.Visible = True
        Me.colNumSuc.FieldName = "NumSuc"
        Me.colNumSuc.Visible = True
        Me.colTipoMovimiento.FieldName = "TipoMovimiento"
        Me.colTipoMovimiento.Visible = True
        Me.colArea.FieldName = "Area"
        Me.colArea.Visible = True
        Me.colAlmacen.FieldName = "Almacen"
        Me.colAlmacen.Visible = True
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Visible = True
        Me.colIDPersonalizado.FieldName = "IDPersonalizado"
        Me.colIDPersonalizado.Visible = True
        Me.colFechaAprobado1.FieldName = "FechaAprobado1"
        Me.colFechaAprobado1.Visible = True
        Me.GridColumn3.Caption = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.Visible = True
        Me.colCategoria1.FieldName = "Categoria1"
        Me.colCategoria1.Visible = True
        Me.colCategoria2.FieldName = "Categoria2"
        Me.colCategoria2.Visible = True
        Me.colCampo1.FieldName = "Campo1"
        Me.colCampo1.Visible = True
        Me.colCampo2.FieldName = "Campo2"
        Me.colCampo2.Visible = True
        Me.colNValor1.FieldName = "NValor1"
        Me.colNValor1.Visible = True
        Me.colNValor2.FieldName = "NValor2"
        Me.colNValor2.Visible = True
        Me.colUserAprobado1.FieldName = "UserAprobado1"
        Me.colUserAprobado1.Visible = True
        Me.colUserAprobado2.FieldName = "UserAprobado2"
        Me.colUserAprobado2.Visible = True
        Me.BandedGridColumn1.Caption = "BandedGridColumn1"
        Me.BandedGridColumn1.Visible = True
        Me.BandedGridColumn2.Caption = "BandedGridColumn2"
        Me.BandedGridColumn2.Visible = True
        Me.BandedGridColumn4.Caption = "BandedGridColumn4"
        Me.BandedGridColumn4.Visible = True
        Me.colRelacionadoCon.FieldName = "RelacionadoCon"
        Me.colRelacionadoCon.Visible = True
        Me.colConcepto1.FieldName = "Concepto"
        Me.colConcepto1.Visible = True
        Me.BandedGridColumn5.Caption = "BandedGridColumn5"
        Me.BandedGridColumn5.Visible = True
        Me.ImporteComprobadoCol.Caption = "ImporteComprobadoCol"
        Me.ImporteComprobadoCol.Visible = True
        Me.ImporteCol.Caption = "ImporteCol"
        Me.ImporteCol.Visible = True
        Me.colPagado.FieldName = "Pagado"
        Me.colPagado.Visible = True
        Me.LayoutControlItem5.Control = Me.ButtonEdit1
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.LayoutControlItem1.Control = Me.DateEdit1
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem2.Control = Me.DateEdit2
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem3.Control = Me.SimpleButton3
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem4.Control = Me.SimpleButton4
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem6.Control = Me.ButtonEdit2
        Me.LayoutControlItem6.Text = "LayoutControlItem6"
        Me.LayoutControlItem7.Control = Me.ButtonEdit3
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.XtraTabControl1.Height = 200
        Me.XtraTabPage1.Text = "XtraTabPage1"
        Me.XtraTabPage3.Text = "XtraTabPage3"
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel1.Width = 300
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabPage4.Text = "XtraTabPage4"
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LayoutControl1.Height = 200
        Me.SimpleButton4.Text = "SimpleButton4"
        Me.SimpleButton3.Text = "SimpleButton3"
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Height = 200
        Me.XtraTabPage5.Text = "XtraTabPage5"
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton5.Text = "SimpleButton5"
        Me.DockPanel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel2.Width = 300
        Me.DockPanel2.Text = "DockPanel2"
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ClientPanel.Controls.Add(Me.GridControl1)
        Me.ClientPanel.Controls.Add(Me.XtraTabControl1)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage1)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage3)
        Me.XtraTabPage3.Controls.Add(Me.GridControl2)
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1_Container.Controls.Add(Me.XtraTabControl2)
        Me.XtraTabControl2.TabPages.Add(Me.XtraTabPage4)
        Me.XtraTabControl2.TabPages.Add(Me.XtraTabPage5)
        Me.XtraTabPage4.Controls.Add(Me.LayoutControl2)
        Me.XtraTabPage4.Controls.Add(Me.LayoutControl1)
        Me.XtraTabPage4.Controls.Add(Me.PanelControl2)
        Me.LayoutControl2.Controls.Add(Me.ButtonEdit1)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton4)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton3)
        Me.LayoutControl1.Controls.Add(Me.DateEdit2)
        Me.LayoutControl1.Controls.Add(Me.DateEdit1)
        Me.XtraTabPage5.Controls.Add(Me.LayoutControl3)
        Me.LayoutControl3.Controls.Add(Me.ButtonEdit3)
        Me.LayoutControl3.Controls.Add(Me.ButtonEdit2)
        Me.LayoutControl3.Controls.Add(Me.SimpleButton5)
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2_Container.Controls.Add(Me.NavBarControl1)
        Me.DockPanel2_Container.Controls.Add(Me.StandaloneBarDockControl1)
        '
        'DocumentsForm2
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "DocumentsForm2"
        Me.Text = "DocumentsForm2"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents DocumentosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ProveedoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents SucursalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents TiposMovimientoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DesdeEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents HastaEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents AlmacenesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents CargaDS As System.ComponentModel.BackgroundWorker
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents RepositoryItemLookUpEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemLookUpEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ClientesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ExistenciasProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Reportes As ElraDor.Reportes
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Empresalbl As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DocumentosAdeudadosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colFecha1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDDocumento1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAdeudo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModificaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPagos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colConcepto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RequisicionesPage As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents OrdenCompraPage As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ComprasPage As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDProveedor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDCliente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumSuc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoMovimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colArea As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAlmacen As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDPersonalizado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaAprobado1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCategoria1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCategoria2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCampo2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colUserAprobado1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colUserAprobado2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRelacionadoCon As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colConcepto1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents XtraTabControl2 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents ButtonEdit1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ImageCollection2 As DevExpress.Utils.ImageCollection
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents ButtonEdit3 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents ButtonEdit2 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BandedGridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ImporteComprobadoCol As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RibbonPageGroup12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem27 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup14 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem28 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem29 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem30 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup15 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonGalleryBarItem1 As DevExpress.XtraBars.RibbonGalleryBarItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents hideContainerLeft As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents SchedulerStorage1 As DevExpress.XtraScheduler.SchedulerStorage
    Friend WithEvents BarButtonItem31 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem32 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage5 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup17 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem33 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem34 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem35 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup18 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem36 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem37 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup19 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem38 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem39 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup20 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup21 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem40 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AutorizacionesTabPage As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup16 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem41 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem42 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem43 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem44 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem45 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage6 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup22 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem46 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem47 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem48 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup24 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem50 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem51 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem52 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem53 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem54 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AutorizarEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemButtonEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents BarButtonItem55 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ImporteCol As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem49 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup23 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colPagado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BarButtonItem56 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem57 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem58 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup25 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
