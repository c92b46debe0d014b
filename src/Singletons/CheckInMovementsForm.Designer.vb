Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CheckInMovementsForm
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
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.EstadoCuentaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_HOTEL = New ElraDor.DS_HOTEL()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.NochesGeneradasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDCheckIn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNoche1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumeroHabitacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDRoom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDDocumento1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUUIDSAT1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNocheGenerada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSeleccionado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.HOTCheckInInfoMovimientosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.NochesGeneradasLabel1 = New DevExpress.XtraEditors.LabelControl()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.Status = New DevExpress.XtraBars.BarStaticItem()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.colID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreMovimiento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNoche = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDMovimiento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDCheckIn = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDDocumento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoRelacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDCliente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colUUIDSAT = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoMovimiento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSaldoInicial = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCargo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAbonos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSaldoFinal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreCliente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRFC = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colConcepto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colOrigenIDRoom = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colU_ID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDividirEn = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDCargo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumero = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.colFecha2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colCantidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colValor3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.Status, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem8, Me.BarButtonItem14})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.Pages.Add(Me.RibbonPage2)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup4)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup5)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup6)
        Me.RibbonPage2.Groups.Add(Me.RibbonPageGroup7)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPage2.Text = "RibbonPage2"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem6)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem7)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem9)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem10)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem11)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem12)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem13)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem8)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem14)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.RibbonPageGroup6.Text = "RibbonPageGroup6"
        Me.RibbonPageGroup7.Text = "RibbonPageGroup7"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.Status.Caption = "Status"
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.BarButtonItem14.Caption = "BarButtonItem14"
        Me.RibbonStatusBar.ItemLinks.Add(Me.Status)
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.Add(Me.Bar1)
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
        Me.EstadoCuentaBindingSource.DataMember = "EstadoCuenta"
        Me.EstadoCuentaBindingSource.DataSource = Me.DS_HOTEL
        Me.NochesGeneradasBindingSource.DataMember = "NochesGeneradas"
        Me.NochesGeneradasBindingSource.DataSource = Me.DS_HOTEL
        Me.HOTCheckInInfoMovimientosBindingSource.DataMember = "HOT_CheckInInfoMovimientos"
        Me.HOTCheckInInfoMovimientosBindingSource.DataSource = Me.DS_HOTEL
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.EstadoCuentaBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.NochesGeneradasBindingSource
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.Add(Me.GridView2)
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDCheckIn1, Me.colNoche1, Me.colNumeroHabitacion, Me.colIDRoom, Me.colIDDocumento1, Me.colUUIDSAT1, Me.colNocheGenerada, Me.colSeleccionado})
        Me.colIDCheckIn1.FieldName = "IDCheckIn"
        Me.colIDCheckIn1.Visible = True
        Me.colNoche1.FieldName = "Noche"
        Me.colNoche1.Visible = True
        Me.colNumeroHabitacion.FieldName = "NumeroHabitacion"
        Me.colNumeroHabitacion.Visible = True
        Me.colIDRoom.FieldName = "IDRoom"
        Me.colIDRoom.Visible = True
        Me.colIDDocumento1.FieldName = "IDDocumento"
        Me.colIDDocumento1.Visible = True
        Me.colUUIDSAT1.FieldName = "UUIDSAT"
        Me.colUUIDSAT1.Visible = True
        Me.colNocheGenerada.FieldName = "NocheGenerada"
        Me.colNocheGenerada.Visible = True
        Me.colSeleccionado.FieldName = "Seleccionado"
        Me.colSeleccionado.Visible = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colNombreMovimiento, Me.colFecha, Me.colNoche, Me.colNombreProducto, Me.colIDMovimiento, Me.colIDCheckIn, Me.colIDDocumento, Me.colTipoRelacion, Me.colIDCliente, Me.colEstado, Me.colUUIDSAT, Me.colTipoMovimiento, Me.colSaldoInicial, Me.colCargo, Me.colAbonos, Me.colSaldoFinal, Me.colNombreCliente, Me.colRFC, Me.colConcepto, Me.colOrigenIDRoom, Me.colU_ID, Me.colDividirEn, Me.colIDCargo, Me.colNumero, Me.BandedGridColumn1, Me.BandedGridColumn2, Me.colFecha2, Me.colValor2, Me.colCantidad, Me.colValor3})
        Me.colID.FieldName = "ID"
        Me.colID.Visible = True
        Me.colNombreMovimiento.FieldName = "NombreMovimiento"
        Me.colNombreMovimiento.Visible = True
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Visible = True
        Me.colNoche.FieldName = "Noche"
        Me.colNoche.Visible = True
        Me.colNombreProducto.FieldName = "NombreProducto"
        Me.colNombreProducto.Visible = True
        Me.colIDMovimiento.FieldName = "IDMovimiento"
        Me.colIDMovimiento.Visible = True
        Me.colIDCheckIn.FieldName = "IDCheckIn"
        Me.colIDCheckIn.Visible = True
        Me.colIDDocumento.FieldName = "IDDocumento"
        Me.colIDDocumento.Visible = True
        Me.colTipoRelacion.FieldName = "TipoRelacion"
        Me.colTipoRelacion.Visible = True
        Me.colIDCliente.FieldName = "IDCliente"
        Me.colIDCliente.Visible = True
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.Visible = True
        Me.colUUIDSAT.FieldName = "UUIDSAT"
        Me.colUUIDSAT.Visible = True
        Me.colTipoMovimiento.FieldName = "TipoMovimiento"
        Me.colTipoMovimiento.Visible = True
        Me.colSaldoInicial.FieldName = "SaldoInicial"
        Me.colSaldoInicial.Visible = True
        Me.colCargo.FieldName = "Cargo"
        Me.colCargo.Visible = True
        Me.colAbonos.FieldName = "Abonos"
        Me.colAbonos.Visible = True
        Me.colSaldoFinal.FieldName = "SaldoFinal"
        Me.colSaldoFinal.Visible = True
        Me.colNombreCliente.FieldName = "NombreCliente"
        Me.colNombreCliente.Visible = True
        Me.colRFC.FieldName = "RFC"
        Me.colRFC.Visible = True
        Me.colConcepto.FieldName = "Concepto"
        Me.colConcepto.Visible = True
        Me.colOrigenIDRoom.FieldName = "OrigenIDRoom"
        Me.colOrigenIDRoom.Visible = True
        Me.colU_ID.FieldName = "U_ID"
        Me.colU_ID.Visible = True
        Me.colDividirEn.FieldName = "DividirEn"
        Me.colDividirEn.Visible = True
        Me.colIDCargo.FieldName = "IDCargo"
        Me.colIDCargo.Visible = True
        Me.colNumero.FieldName = "Numero"
        Me.colNumero.Visible = True
        Me.BandedGridColumn1.Caption = "BandedGridColumn1"
        Me.BandedGridColumn1.Visible = True
        Me.BandedGridColumn2.Caption = "BandedGridColumn2"
        Me.BandedGridColumn2.Visible = True
        Me.colFecha2.FieldName = "Fecha"
        Me.colFecha2.Visible = True
        Me.colValor2.FieldName = "Valor2"
        Me.colValor2.Visible = True
        Me.colCantidad.FieldName = "Cantidad"
        Me.colCantidad.Visible = True
        Me.colValor3.FieldName = "Valor3"
        Me.colValor3.Visible = True
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.XtraTabControl1.Height = 200
        Me.XtraTabPage1.Text = "XtraTabPage1"
        Me.XtraTabPage2.Text = "XtraTabPage2"
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NochesGeneradasLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.NochesGeneradasLabel1.Text = "NochesGeneradasLabel1"
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage1)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage2)
        Me.XtraTabPage2.Controls.Add(Me.GridControl2)
        Me.XtraTabPage2.Controls.Add(Me.NochesGeneradasLabel1)
        Me.XtraTabPage2.Controls.Add(Me.StandaloneBarDockControl1)
        '
        'CheckInMovementsForm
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
        Me.Name = "CheckInMovementsForm"
        Me.Text = "CheckInMovementsForm"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents EstadoCuentaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DS_HOTEL As ElraDor.DS_HOTEL
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents NochesGeneradasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDCheckIn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNoche1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumeroHabitacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDRoom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDDocumento1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUUIDSAT1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNocheGenerada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSeleccionado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents HOTCheckInInfoMovimientosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents NochesGeneradasLabel1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents colID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreMovimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNoche As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDMovimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDCheckIn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoRelacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDCliente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colUUIDSAT As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoMovimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSaldoInicial As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCargo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAbonos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSaldoFinal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreCliente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRFC As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colConcepto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colOrigenIDRoom As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colU_ID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDividirEn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDCargo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumero As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents colFecha2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colCantidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colValor3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
