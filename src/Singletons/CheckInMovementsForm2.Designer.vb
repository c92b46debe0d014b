Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CheckInMovementsForm2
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
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.HOTCheckInInfoMovimientosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_HOTEL = New ElraDor.DS_HOTEL()
        Me.colIDMovimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCheckIn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDDocumento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoRelacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colConcepto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoMovimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreMovimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRFC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUUIDSAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImporte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.RelacionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GeneralBand = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIDCheque = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumSuc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreMovimiento1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoMovimiento1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDebe = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHaber = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colImporte1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCuentaBancaria = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumeroCheque = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCategoria1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colUUIDSAT1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCreatedTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstado1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.colMetodoPago = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarCheckItem1 = New DevExpress.XtraBars.BarCheckItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CuetasMaestraBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.AnticiposBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem27 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem28 = New DevExpress.XtraBars.BarButtonItem()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.HOTCheckInInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDCheckIn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaCheckIn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaCheckOut = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaCheckInReal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaCheckOutReal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colObservaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.StandaloneBarDockControl3 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarCheckItem1, Me.BarButtonItem16, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem24, Me.BarButtonItem25, Me.BarButtonItem26, Me.BarButtonItem27, Me.BarButtonItem28, Me.BarButtonItem17})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.Pages.Add(Me.RibbonPage2)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPage2.Text = "RibbonPage2"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem11)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem12)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem13)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem14)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem15)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarCheckItem1)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem16)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem19)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem20)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem24)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem25)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem26)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem27)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem28)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem17)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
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
        Me.BarCheckItem1.Caption = "BarCheckItem1"
        Me.BarButtonItem16.Caption = "BarButtonItem16"
        Me.BarButtonItem19.Caption = "BarButtonItem19"
        Me.BarButtonItem20.Caption = "BarButtonItem20"
        Me.BarButtonItem24.Caption = "BarButtonItem24"
        Me.BarButtonItem25.Caption = "BarButtonItem25"
        Me.BarButtonItem26.Caption = "BarButtonItem26"
        Me.BarButtonItem27.Caption = "BarButtonItem27"
        Me.BarButtonItem28.Caption = "BarButtonItem28"
        Me.BarButtonItem17.Caption = "BarButtonItem17"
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
        Me.HOTCheckInInfoMovimientosBindingSource.DataMember = "HOT_CheckInInfoMovimientos"
        Me.HOTCheckInInfoMovimientosBindingSource.DataSource = Me.DS_HOTEL
        Me.RelacionesBindingSource.DataMember = "Relaciones"
        Me.RelacionesBindingSource.DataSource = Me.DS_HOTEL
        Me.CuetasMaestraBinding.DataSource = Me.DS_HOTEL
        Me.AnticiposBinding.DataSource = Me.DS_HOTEL
        Me.HOTCheckInInfoBindingSource.DataMember = "HOT_CheckInInfo"
        Me.HOTCheckInInfoBindingSource.DataSource = Me.DS_HOTEL
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.RelacionesBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.HOTCheckInInfoBindingSource
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.Add(Me.GridView2)
        Me.GridView2.GridControl = Me.GridControl2
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.HOTCheckInInfoMovimientosBindingSource
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.ViewCollection.Add(Me.GridView3)
        Me.GridView3.GridControl = Me.GridControl3
        '
        'GridControl4
        '
        Me.GridControl4.DataSource = Me.HOTCheckInInfoBindingSource
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.ViewCollection.Add(Me.GridView4)
        Me.GridView4.GridControl = Me.GridControl4
        '
        'GridControl5
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDMovimiento, Me.colIDCheckIn, Me.colIDDocumento, Me.colTipoRelacion, Me.colConcepto, Me.colFecha, Me.colTipoMovimiento, Me.colNombreMovimiento, Me.colIDCliente, Me.colNombreCliente, Me.colRFC, Me.colEstado, Me.colUUIDSAT, Me.colImporte, Me.colMetodoPago})
        Me.colIDMovimiento.FieldName = "IDMovimiento"
        Me.colIDMovimiento.Visible = True
        Me.colIDCheckIn.FieldName = "IDCheckIn"
        Me.colIDCheckIn.Visible = True
        Me.colIDDocumento.FieldName = "IDDocumento"
        Me.colIDDocumento.Visible = True
        Me.colTipoRelacion.FieldName = "TipoRelacion"
        Me.colTipoRelacion.Visible = True
        Me.colConcepto.FieldName = "Concepto"
        Me.colConcepto.Visible = True
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Visible = True
        Me.colTipoMovimiento.FieldName = "TipoMovimiento"
        Me.colTipoMovimiento.Visible = True
        Me.colNombreMovimiento.FieldName = "NombreMovimiento"
        Me.colNombreMovimiento.Visible = True
        Me.colIDCliente.FieldName = "IDCliente"
        Me.colIDCliente.Visible = True
        Me.colNombreCliente.FieldName = "NombreCliente"
        Me.colNombreCliente.Visible = True
        Me.colRFC.FieldName = "RFC"
        Me.colRFC.Visible = True
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.Visible = True
        Me.colUUIDSAT.FieldName = "UUIDSAT"
        Me.colUUIDSAT.Visible = True
        Me.colImporte.FieldName = "Importe"
        Me.colImporte.Visible = True
        Me.colMetodoPago.FieldName = "MetodoPago"
        Me.colMetodoPago.Visible = True
        Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDCheque, Me.colFecha1, Me.colNumSuc, Me.colNombreMovimiento1, Me.colTipoMovimiento1, Me.colDebe, Me.colHaber, Me.colImporte1, Me.colCuentaBancaria, Me.colNumeroCheque, Me.colCategoria1, Me.colUUIDSAT1, Me.colCreatedBy, Me.colCreatedTime, Me.colEstado1})
        Me.colIDCheque.FieldName = "IDCheque"
        Me.colIDCheque.Visible = True
        Me.colFecha1.FieldName = "Fecha"
        Me.colFecha1.Visible = True
        Me.colNumSuc.FieldName = "NumSuc"
        Me.colNumSuc.Visible = True
        Me.colNombreMovimiento1.FieldName = "NombreMovimiento"
        Me.colNombreMovimiento1.Visible = True
        Me.colTipoMovimiento1.FieldName = "TipoMovimiento"
        Me.colTipoMovimiento1.Visible = True
        Me.colDebe.FieldName = "Debe"
        Me.colDebe.Visible = True
        Me.colHaber.FieldName = "Haber"
        Me.colHaber.Visible = True
        Me.colImporte1.FieldName = "Importe"
        Me.colImporte1.Visible = True
        Me.colCuentaBancaria.FieldName = "CuentaBancaria"
        Me.colCuentaBancaria.Visible = True
        Me.colNumeroCheque.FieldName = "NumeroCheque"
        Me.colNumeroCheque.Visible = True
        Me.colCategoria1.FieldName = "Categoria1"
        Me.colCategoria1.Visible = True
        Me.colUUIDSAT1.FieldName = "UUIDSAT"
        Me.colUUIDSAT1.Visible = True
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.Visible = True
        Me.colCreatedTime.FieldName = "CreatedTime"
        Me.colCreatedTime.Visible = True
        Me.colEstado1.FieldName = "Estado"
        Me.colEstado1.Visible = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15})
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
        Me.GridColumn7.Caption = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn8.Caption = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn9.Caption = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn10.Caption = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn11.Caption = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn12.Caption = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn13.Caption = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn14.Caption = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn15.Caption = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30})
        Me.GridColumn16.Caption = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn17.Caption = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn18.Caption = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn19.Caption = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn20.Caption = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn21.Caption = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn22.Caption = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn23.Caption = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn24.Caption = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn25.Caption = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn26.Caption = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn27.Caption = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn28.Caption = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn29.Caption = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn30.Caption = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDCheckIn1, Me.colFechaCheckIn, Me.colFechaCheckOut, Me.colFechaCheckInReal, Me.colFechaCheckOutReal, Me.colObservaciones})
        Me.colIDCheckIn1.FieldName = "IDCheckIn"
        Me.colIDCheckIn1.Visible = True
        Me.colFechaCheckIn.FieldName = "FechaCheckIn"
        Me.colFechaCheckIn.Visible = True
        Me.colFechaCheckOut.FieldName = "FechaCheckOut"
        Me.colFechaCheckOut.Visible = True
        Me.colFechaCheckInReal.FieldName = "FechaCheckInReal"
        Me.colFechaCheckInReal.Visible = True
        Me.colFechaCheckOutReal.FieldName = "FechaCheckOutReal"
        Me.colFechaCheckOutReal.Visible = True
        Me.colObservaciones.FieldName = "Observaciones"
        Me.colObservaciones.Visible = True
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabPage1.Text = "XtraTabPage1"
        Me.XtraTabPage2.Text = "XtraTabPage2"
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel2.Width = 300
        Me.DockPanel2.Text = "DockPanel2"
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel1.Width = 300
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelContainer1.Text = "panelContainer1"
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl4.Height = 200
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.XtraTabPage3.Text = "XtraTabPage3"
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StandaloneBarDockControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage1)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage2)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage3)
        Me.XtraTabPage2.Controls.Add(Me.GridControl2)
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1_Container.Controls.Add(Me.GridControl3)
        Me.DockPanel1_Container.Controls.Add(Me.GridControl4)
        Me.DockPanel1_Container.Controls.Add(Me.StandaloneBarDockControl1)
        Me.DockPanel1_Container.Controls.Add(Me.StandaloneBarDockControl2)
        Me.XtraTabPage3.Controls.Add(Me.GridControl5)
        Me.XtraTabPage3.Controls.Add(Me.StandaloneBarDockControl3)
        Me.DockPanel2_Container.Controls.Add(Me.XtraTabControl1)
        '
        'CheckInMovementsForm2
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "CheckInMovementsForm2"
        Me.Text = "CheckInMovementsForm2"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents HOTCheckInInfoMovimientosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DS_HOTEL As ElraDor.DS_HOTEL
    Friend WithEvents colIDMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCheckIn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoRelacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colConcepto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRFC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUUIDSAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents RelacionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GeneralBand As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDCheque As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumSuc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreMovimiento1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoMovimiento1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDebe As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colHaber As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colImporte1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaBancaria As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumeroCheque As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCategoria1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colUUIDSAT1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreatedTime As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstado1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colMetodoPago As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarCheckItem1 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CuetasMaestraBinding As System.Windows.Forms.BindingSource
    Friend WithEvents AnticiposBinding As System.Windows.Forms.BindingSource
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem27 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem28 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents HOTCheckInInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDCheckIn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaCheckIn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaCheckOut As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaCheckInReal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaCheckOutReal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colObservaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StandaloneBarDockControl3 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
