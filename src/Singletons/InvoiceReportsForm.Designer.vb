Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InvoiceReportsForm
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
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.ListadoComprobantesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Reportes_Contabilidad_DS = New ElraDor.Reportes_Contabilidad_DS()
        Me.colNombreCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTelefono = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colemail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFactura = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaComprobante = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIVA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalFactura = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colXML = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPDF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValidado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOriginal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoComprobante = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassIETU = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoMovimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDDocumento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreMovimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreSucursal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUUID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValidado1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUUID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRFC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colObservaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ReportesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Reportes = New ElraDor.Reportes()
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.colNombreTercero = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCheques = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImportePagado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar4 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.StandaloneBarDockControl3 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl4 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.DS_SAT = New ElraDor.DS_SAT()
        Me.SATPaquetesCFDIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colidSolicitud = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDesde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHasta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstadoSolicitud = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDPaquete = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstadoPaquete = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRutaArchivoPaquete = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaSolicitud = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.DesdeEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.HastaEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.SATCFDIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.colUUIDSAT = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumFact = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaTimbrado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImpuestosLocales = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRutaFile = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRFCEmisor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreEmisor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRFCReceptor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreReceptor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSubTotal1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIVA1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescuento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTotal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colISRRetenido = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIVARetenido = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFormaPago = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMetodoPago = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDDocumento1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstadoSAT = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaChequeadoSAT = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.StandaloneBarDockControl5 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.Bar5 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem27 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.BarButtonItem28 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem29 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem30 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem31 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.XtraFolderBrowserDialog1 = New DevExpress.XtraEditors.XtraFolderBrowserDialog()
        Me.BarButtonItem32 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem33 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem34 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem35 = New DevExpress.XtraBars.BarButtonItem()
        Me.SeleccionarGroup01 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.colPagosEmitidos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.COLPorPagar = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFiller = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem36 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem37 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem38 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem39 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem40 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem41 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem42 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem43 = New DevExpress.XtraBars.BarButtonItem()
        Me.colObservaciones2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSegmento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDeducible = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPagosEmitidosPeriodo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem44 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colCodigoPostalEmisor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.ImportesBand = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand9 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BarButtonItem45 = New DevExpress.XtraBars.BarButtonItem()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarEditItem1, Me.BarEditItem2, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem3, Me.BarButtonItem6, Me.BarButtonItem7, Me.Status, Me.BarButtonItem10, Me.BarButtonItem16, Me.BarButtonItem11, Me.BarButtonItem15, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem17, Me.BarStaticItem1, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem21, Me.BarButtonItem20, Me.BarButtonItem22, Me.BarButtonItem23, Me.DesdeEdit, Me.HastaEdit, Me.BarButtonItem24, Me.BarButtonItem25, Me.BarButtonItem26, Me.BarButtonItem27, Me.BarButtonItem28, Me.BarButtonItem29, Me.BarButtonItem30, Me.BarButtonItem31, Me.BarButtonItem32, Me.BarButtonItem33, Me.BarButtonItem34, Me.BarButtonItem35, Me.BarButtonItem36, Me.BarButtonItem37, Me.BarButtonItem38, Me.BarButtonItem39, Me.BarButtonItem40, Me.BarButtonItem14, Me.BarButtonItem41, Me.BarButtonItem42, Me.BarButtonItem43, Me.BarButtonItem44, Me.BarButtonItem45})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.Pages.Add(Me.RibbonPage2)
        Me.RibbonControl.Pages.Add(Me.RibbonPage3)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage2.Groups.Add(Me.RibbonPageGroup4)
        Me.RibbonPage2.Groups.Add(Me.RibbonPageGroup6)
        Me.RibbonPage3.Groups.Add(Me.RibbonPageGroup5)
        Me.RibbonPage3.Groups.Add(Me.RibbonPageGroup7)
        Me.RibbonPage3.Groups.Add(Me.RibbonPageGroup8)
        Me.RibbonPage3.Groups.Add(Me.SeleccionarGroup01)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPage2.Text = "RibbonPage2"
        Me.RibbonPage3.Text = "RibbonPage3"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarEditItem1)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarEditItem2)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem10)
        Me.Bar4.ItemLinks.Add(Me.BarButtonItem16)
        Me.Bar4.ItemLinks.Add(Me.BarButtonItem11)
        Me.Bar4.ItemLinks.Add(Me.BarButtonItem15)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem8)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem9)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem17)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem12)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem13)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem18)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem19)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem21)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem20)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem22)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem23)
        Me.Bar3.ItemLinks.Add(Me.DesdeEdit)
        Me.Bar3.ItemLinks.Add(Me.HastaEdit)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem24)
        Me.Bar5.ItemLinks.Add(Me.BarButtonItem25)
        Me.Bar5.ItemLinks.Add(Me.BarButtonItem26)
        Me.Bar5.ItemLinks.Add(Me.BarButtonItem27)
        Me.Bar5.ItemLinks.Add(Me.BarButtonItem28)
        Me.Bar5.ItemLinks.Add(Me.BarButtonItem29)
        Me.Bar5.ItemLinks.Add(Me.BarButtonItem30)
        Me.Bar5.ItemLinks.Add(Me.BarButtonItem31)
        Me.Bar5.ItemLinks.Add(Me.BarButtonItem32)
        Me.Bar5.ItemLinks.Add(Me.BarButtonItem33)
        Me.Bar5.ItemLinks.Add(Me.BarButtonItem34)
        Me.Bar5.ItemLinks.Add(Me.BarButtonItem35)
        Me.Bar5.ItemLinks.Add(Me.BarButtonItem36)
        Me.Bar5.ItemLinks.Add(Me.BarButtonItem37)
        Me.Bar5.ItemLinks.Add(Me.BarButtonItem38)
        Me.Bar5.ItemLinks.Add(Me.BarButtonItem39)
        Me.Bar5.ItemLinks.Add(Me.BarButtonItem40)
        Me.Bar5.ItemLinks.Add(Me.BarButtonItem14)
        Me.Bar5.ItemLinks.Add(Me.BarButtonItem41)
        Me.Bar5.ItemLinks.Add(Me.BarButtonItem42)
        Me.Bar5.ItemLinks.Add(Me.BarButtonItem43)
        Me.Bar5.ItemLinks.Add(Me.BarButtonItem44)
        Me.Bar5.ItemLinks.Add(Me.BarButtonItem45)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        Me.RibbonPageGroup6.Text = "RibbonPageGroup6"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        Me.RibbonPageGroup7.Text = "RibbonPageGroup7"
        Me.RibbonPageGroup8.Text = "RibbonPageGroup8"
        Me.SeleccionarGroup01.Text = "SeleccionarGroup01"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemDateEdit1
        Me.BarEditItem2.Caption = "BarEditItem2"
        Me.BarEditItem2.Edit = Me.RepositoryItemDateEdit2
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.Status.Caption = "Status"
        Me.Status.Edit = Me.RepositoryItemProgressBar1
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        Me.BarButtonItem16.Caption = "BarButtonItem16"
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        Me.BarButtonItem15.Caption = "BarButtonItem15"
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        Me.BarButtonItem17.Caption = "BarButtonItem17"
        Me.BarStaticItem1.Caption = "BarStaticItem1"
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        Me.BarButtonItem18.Caption = "BarButtonItem18"
        Me.BarButtonItem19.Caption = "BarButtonItem19"
        Me.BarButtonItem21.Caption = "BarButtonItem21"
        Me.BarButtonItem20.Caption = "BarButtonItem20"
        Me.BarButtonItem22.Caption = "BarButtonItem22"
        Me.BarButtonItem23.Caption = "BarButtonItem23"
        Me.DesdeEdit.Caption = "DesdeEdit"
        Me.DesdeEdit.Edit = Me.RepositoryItemDateEdit3
        Me.HastaEdit.Caption = "HastaEdit"
        Me.HastaEdit.Edit = Me.RepositoryItemDateEdit4
        Me.BarButtonItem24.Caption = "BarButtonItem24"
        Me.BarButtonItem25.Caption = "BarButtonItem25"
        Me.BarButtonItem26.Caption = "BarButtonItem26"
        Me.BarButtonItem27.Caption = "BarButtonItem27"
        Me.BarButtonItem28.Caption = "BarButtonItem28"
        Me.BarButtonItem29.Caption = "BarButtonItem29"
        Me.BarButtonItem30.Caption = "BarButtonItem30"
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
        Me.BarButtonItem14.Caption = "BarButtonItem14"
        Me.BarButtonItem41.Caption = "BarButtonItem41"
        Me.BarButtonItem42.Caption = "BarButtonItem42"
        Me.BarButtonItem43.Caption = "BarButtonItem43"
        Me.BarButtonItem44.Caption = "BarButtonItem44"
        Me.BarButtonItem45.Caption = "BarButtonItem45"
        Me.RibbonStatusBar.ItemLinks.Add(Me.Status)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem1)
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.Add(Me.Bar4)
        Me.BarManager1.Bars.Add(Me.Bar1)
        Me.BarManager1.Bars.Add(Me.Bar2)
        Me.BarManager1.Bars.Add(Me.Bar3)
        Me.BarManager1.Bars.Add(Me.Bar5)
        Me.DockManager1.Form = Me
        Me.Bar4.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar4.StandaloneBarDockControl = Me.StandaloneBarDockControl1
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
        Me.StandaloneBarDockControl4.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl4)
        Me.StandaloneBarDockControl5.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl5)
        Me.ListadoComprobantesBindingSource.DataMember = "ListadoComprobantes"
        Me.ListadoComprobantesBindingSource.DataSource = Me.Reportes_Contabilidad_DS
        Me.ReportesBindingSource.DataSource = Me.Reportes_Contabilidad_DS
        Me.SATPaquetesCFDIBindingSource.DataSource = Me.Reportes
        Me.SATCFDIBindingSource.DataMember = "SAT_CFDI"
        Me.SATCFDIBindingSource.DataSource = Me.Reportes_Contabilidad_DS
        '
        'GridControl1
        '
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemDateEdit1)
        Me.GridControl1.RepositoryItems.Add(Me.RepositoryItemDateEdit2)
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.SATCFDIBindingSource
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.Add(Me.GridView2)
        Me.GridView2.GridControl = Me.GridControl2
        '
        'GridControl3
        '
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.ViewCollection.Add(Me.GridView3)
        Me.GridView3.GridControl = Me.GridControl3
        '
        'GridControl4
        '
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.ViewCollection.Add(Me.GridView4)
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridControl4.RepositoryItems.Add(Me.RepositoryItemDateEdit3)
        Me.GridControl4.RepositoryItems.Add(Me.RepositoryItemDateEdit4)
        '
        'GridControl5
        '
        Me.GridControl5.MainView = Me.BandedGridView1
        Me.GridControl5.ViewCollection.Add(Me.BandedGridView1)
        Me.BandedGridView1.GridControl = Me.GridControl5
        Me.GridControl5.RepositoryItems.Add(Me.RepositoryItemButtonEdit1)
        Me.RibbonControl.RepositoryItems.Add(Me.RepositoryItemProgressBar1)
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNombreCliente, Me.colTelefono, Me.colemail, Me.colFecha, Me.colFactura, Me.colFechaComprobante, Me.colSubTotal, Me.colIVA, Me.colTotalFactura, Me.colXML, Me.colPDF, Me.colValidado, Me.colOriginal, Me.colTipoComprobante, Me.colClassIETU, Me.colTipoMovimiento, Me.colIDDocumento, Me.colNombreMovimiento, Me.colNombreSucursal, Me.colCreatedBy, Me.colCreatedTime, Me.colUUID})
        Me.colNombreCliente.FieldName = "NombreCliente"
        Me.colNombreCliente.Visible = True
        Me.colTelefono.FieldName = "Telefono"
        Me.colTelefono.Visible = True
        Me.colemail.FieldName = "email"
        Me.colemail.Visible = True
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Visible = True
        Me.colFactura.FieldName = "Factura"
        Me.colFactura.Visible = True
        Me.colFechaComprobante.FieldName = "FechaComprobante"
        Me.colFechaComprobante.Visible = True
        Me.colSubTotal.FieldName = "SubTotal"
        Me.colSubTotal.Visible = True
        Me.colIVA.FieldName = "IVA"
        Me.colIVA.Visible = True
        Me.colTotalFactura.FieldName = "TotalFactura"
        Me.colTotalFactura.Visible = True
        Me.colXML.FieldName = "XML"
        Me.colXML.Visible = True
        Me.colPDF.FieldName = "PDF"
        Me.colPDF.Visible = True
        Me.colValidado.FieldName = "Validado"
        Me.colValidado.Visible = True
        Me.colOriginal.FieldName = "Original"
        Me.colOriginal.Visible = True
        Me.colTipoComprobante.FieldName = "TipoComprobante"
        Me.colTipoComprobante.Visible = True
        Me.colClassIETU.FieldName = "ClassIETU"
        Me.colClassIETU.Visible = True
        Me.colTipoMovimiento.FieldName = "TipoMovimiento"
        Me.colTipoMovimiento.Visible = True
        Me.colIDDocumento.FieldName = "IDDocumento"
        Me.colIDDocumento.Visible = True
        Me.colNombreMovimiento.FieldName = "NombreMovimiento"
        Me.colNombreMovimiento.Visible = True
        Me.colNombreSucursal.FieldName = "NombreSucursal"
        Me.colNombreSucursal.Visible = True
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.Visible = True
        Me.colCreatedTime.FieldName = "CreatedTime"
        Me.colCreatedTime.Visible = True
        Me.colUUID.FieldName = "UUID"
        Me.colUUID.Visible = True
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.colValidado1, Me.GridColumn7, Me.colUUID1, Me.colRFC, Me.colObservaciones, Me.colNombreTercero, Me.colCheques, Me.colImportePagado, Me.GridColumn8, Me.GridColumn9})
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn2.Caption = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn3.Caption = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn4.Caption = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn5.Caption = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn6.Caption = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.colValidado1.FieldName = "Validado"
        Me.colValidado1.Visible = True
        Me.GridColumn7.Caption = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.colUUID1.FieldName = "UUID"
        Me.colUUID1.Visible = True
        Me.colRFC.FieldName = "RFC"
        Me.colRFC.Visible = True
        Me.colObservaciones.FieldName = "Observaciones"
        Me.colObservaciones.Visible = True
        Me.colNombreTercero.FieldName = "NombreTercero"
        Me.colNombreTercero.Visible = True
        Me.colCheques.FieldName = "Cheques"
        Me.colCheques.Visible = True
        Me.colImportePagado.FieldName = "ImportePagado"
        Me.colImportePagado.Visible = True
        Me.GridColumn8.Caption = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn9.Caption = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colidSolicitud, Me.colIDUser, Me.colDesde, Me.colHasta, Me.colEstadoSolicitud, Me.colIDPaquete, Me.colEstadoPaquete, Me.colRutaArchivoPaquete, Me.colFechaSolicitud})
        Me.colidSolicitud.FieldName = "idSolicitud"
        Me.colidSolicitud.Visible = True
        Me.colIDUser.FieldName = "IDUser"
        Me.colIDUser.Visible = True
        Me.colDesde.FieldName = "Desde"
        Me.colDesde.Visible = True
        Me.colHasta.FieldName = "Hasta"
        Me.colHasta.Visible = True
        Me.colEstadoSolicitud.FieldName = "EstadoSolicitud"
        Me.colEstadoSolicitud.Visible = True
        Me.colIDPaquete.FieldName = "IDPaquete"
        Me.colIDPaquete.Visible = True
        Me.colEstadoPaquete.FieldName = "EstadoPaquete"
        Me.colEstadoPaquete.Visible = True
        Me.colRutaArchivoPaquete.FieldName = "RutaArchivoPaquete"
        Me.colRutaArchivoPaquete.Visible = True
        Me.colFechaSolicitud.FieldName = "FechaSolicitud"
        Me.colFechaSolicitud.Visible = True
        Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUUIDSAT, Me.colTipo, Me.colNumFact, Me.colFecha1, Me.colFechaTimbrado, Me.colImpuestosLocales, Me.colRutaFile, Me.colRFCEmisor, Me.colNombreEmisor, Me.colRFCReceptor, Me.colNombreReceptor, Me.colSubTotal1, Me.colIVA1, Me.colDescuento, Me.colTotal, Me.colISRRetenido, Me.colIVARetenido, Me.colFormaPago, Me.colMetodoPago, Me.colIDDocumento1, Me.colEstadoSAT, Me.colFechaChequeadoSAT, Me.colPagosEmitidos, Me.COLPorPagar, Me.colFiller, Me.colObservaciones2, Me.colSegmento, Me.colDeducible, Me.colPagosEmitidosPeriodo, Me.colCodigoPostalEmisor})
        Me.colUUIDSAT.FieldName = "UUIDSAT"
        Me.colUUIDSAT.Visible = True
        Me.colTipo.FieldName = "Tipo"
        Me.colTipo.Visible = True
        Me.colNumFact.FieldName = "NumFact"
        Me.colNumFact.Visible = True
        Me.colFecha1.FieldName = "Fecha"
        Me.colFecha1.Visible = True
        Me.colFechaTimbrado.FieldName = "FechaTimbrado"
        Me.colFechaTimbrado.Visible = True
        Me.colImpuestosLocales.FieldName = "ImpuestosLocales"
        Me.colImpuestosLocales.Visible = True
        Me.colRutaFile.FieldName = "RutaFile"
        Me.colRutaFile.Visible = True
        Me.colRFCEmisor.FieldName = "RFCEmisor"
        Me.colRFCEmisor.Visible = True
        Me.colNombreEmisor.FieldName = "NombreEmisor"
        Me.colNombreEmisor.Visible = True
        Me.colRFCReceptor.FieldName = "RFCReceptor"
        Me.colRFCReceptor.Visible = True
        Me.colNombreReceptor.FieldName = "NombreReceptor"
        Me.colNombreReceptor.Visible = True
        Me.colSubTotal1.FieldName = "SubTotal"
        Me.colSubTotal1.Visible = True
        Me.colIVA1.FieldName = "IVA"
        Me.colIVA1.Visible = True
        Me.colDescuento.FieldName = "Descuento"
        Me.colDescuento.Visible = True
        Me.colTotal.FieldName = "Total"
        Me.colTotal.Visible = True
        Me.colISRRetenido.FieldName = "ISRRetenido"
        Me.colISRRetenido.Visible = True
        Me.colIVARetenido.FieldName = "IVARetenido"
        Me.colIVARetenido.Visible = True
        Me.colFormaPago.FieldName = "FormaPago"
        Me.colFormaPago.Visible = True
        Me.colMetodoPago.FieldName = "MetodoPago"
        Me.colMetodoPago.Visible = True
        Me.colIDDocumento1.FieldName = "IDDocumento"
        Me.colIDDocumento1.Visible = True
        Me.colEstadoSAT.FieldName = "EstadoSAT"
        Me.colEstadoSAT.Visible = True
        Me.colFechaChequeadoSAT.FieldName = "FechaChequeadoSAT"
        Me.colFechaChequeadoSAT.Visible = True
        Me.colPagosEmitidos.FieldName = "PagosEmitidos"
        Me.colPagosEmitidos.Visible = True
        Me.COLPorPagar.FieldName = "PorPagar"
        Me.COLPorPagar.Visible = True
        Me.colFiller.FieldName = "Filler"
        Me.colFiller.Visible = True
        Me.colObservaciones2.FieldName = "Observaciones"
        Me.colObservaciones2.Visible = True
        Me.colSegmento.FieldName = "Segmento"
        Me.colSegmento.Visible = True
        Me.colDeducible.FieldName = "Deducible"
        Me.colDeducible.Visible = True
        Me.colPagosEmitidosPeriodo.FieldName = "PagosEmitidosPeriodo"
        Me.colPagosEmitidosPeriodo.Visible = True
        Me.colCodigoPostalEmisor.FieldName = "CodigoPostalEmisor"
        Me.colCodigoPostalEmisor.Visible = True
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.XtraTabControl1.Height = 200
        Me.XtraTabPage1.Text = "XtraTabPage1"
        Me.XtraTabPage2.Text = "XtraTabPage2"
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.XtraTabPage3.Text = "XtraTabPage3"
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StandaloneBarDockControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage1)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage2)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage3)
        Me.XtraTabPage2.Controls.Add(Me.SplitContainerControl1)
        Me.XtraTabPage2.Controls.Add(Me.StandaloneBarDockControl1)
        Me.XtraTabPage2.Controls.Add(Me.StandaloneBarDockControl2)
        Me.XtraTabPage2.Controls.Add(Me.StandaloneBarDockControl3)
        Me.XtraTabPage2.Controls.Add(Me.StandaloneBarDockControl4)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl2)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl3)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.GridControl4)
        Me.XtraTabPage3.Controls.Add(Me.SplitContainerControl2)
        Me.XtraTabPage3.Controls.Add(Me.StandaloneBarDockControl5)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.GridControl5)
        '
        'InvoiceReportsForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "InvoiceReportsForm"
        Me.Text = "InvoiceReportsForm"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ListadoComprobantesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Reportes_Contabilidad_DS As ElraDor.Reportes_Contabilidad_DS
    Friend WithEvents colNombreCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTelefono As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colemail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFactura As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaComprobante As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIVA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalFactura As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colXML As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPDF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValidado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOriginal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoComprobante As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassIETU As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreSucursal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUUID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValidado1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUUID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRFC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colObservaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ReportesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Reportes As ElraDor.Reportes
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents colNombreTercero As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCheques As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImportePagado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar4 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents StandaloneBarDockControl3 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl4 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents DS_SAT As ElraDor.DS_SAT
    Friend WithEvents SATPaquetesCFDIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colidSolicitud As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDesde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHasta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstadoSolicitud As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDPaquete As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstadoPaquete As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRutaArchivoPaquete As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaSolicitud As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DesdeEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents HastaEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SATCFDIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents GridControl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents BandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents colUUIDSAT As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumFact As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaTimbrado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImpuestosLocales As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRutaFile As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRFCEmisor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreEmisor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRFCReceptor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreReceptor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSubTotal1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIVA1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTotal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colISRRetenido As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIVARetenido As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFormaPago As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMetodoPago As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDDocumento1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstadoSAT As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaChequeadoSAT As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents StandaloneBarDockControl5 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar5 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem27 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents BarButtonItem28 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem29 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem30 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem31 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents XtraFolderBrowserDialog1 As DevExpress.XtraEditors.XtraFolderBrowserDialog
    Friend WithEvents BarButtonItem32 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem33 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem34 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem35 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SeleccionarGroup01 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colPagosEmitidos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents COLPorPagar As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFiller As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem36 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem37 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem38 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem39 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem40 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem41 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem42 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem43 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colObservaciones2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSegmento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDeducible As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPagosEmitidosPeriodo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem44 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colCodigoPostalEmisor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents ImportesBand As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand9 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand8 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BarButtonItem45 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
