Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WalletMainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.MonederosDS = New ElraDor.MonederosDS()
        Me.MonederosTiposBindingSource = New System.Windows.Forms.BindingSource()
        Me.BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.colTipoMonedero = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreMonedero = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClaseTarjeta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClase = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClase2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPorcentajePorVenta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPorcentajePorCobro = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSoloEfectivo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIsTarjetaDescuentos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumerosDescuentos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPorcDescuento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImporteDescuento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDProducto1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDProducto2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDProducto3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDProducto4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSQLCode = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colVBCode = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDProductosIntegraSaldo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoProductoIntegraSaldo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.BandedGridView2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.MonederosBindingSource = New System.Windows.Forms.BindingSource()
        Me.colIDMonedero = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoMonedero1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumeroMonedero = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreCompleto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTelefono = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colemail = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colContraseña = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDCliente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSaldoInicial = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSaldoActual = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaAlta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colFechaNacimiento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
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
        'BarButtonItem17
        '
        Me.BarButtonItem17.Caption = "BarButtonItem17"
        Me.BarButtonItem17.Name = "BarButtonItem17"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17})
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
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem15)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem16)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem17)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.MonederosTiposBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.BandedGridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView1})
        '
        'BandedGridView1
        '
        Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTipoMonedero, Me.colNombreMonedero, Me.colClaseTarjeta, Me.colClase, Me.colClase2, Me.colPorcentajePorVenta, Me.colPorcentajePorCobro, Me.colSoloEfectivo, Me.colIsTarjetaDescuentos, Me.colNumerosDescuentos, Me.colPorcDescuento, Me.colImporteDescuento, Me.colIDProducto1, Me.colIDProducto2, Me.colIDProducto3, Me.colIDProducto4, Me.colTipoProducto, Me.colSQLCode, Me.colVBCode, Me.colIDProductosIntegraSaldo, Me.colTipoProductoIntegraSaldo})
        Me.BandedGridView1.GridControl = Me.GridControl1
        Me.colTipoMonedero.FieldName = "TipoMonedero"
        Me.colTipoMonedero.Name = "colTipoMonedero"
        Me.colTipoMonedero.Visible = True
        Me.colTipoMonedero.VisibleIndex = 0
        Me.colNombreMonedero.FieldName = "NombreMonedero"
        Me.colNombreMonedero.Name = "colNombreMonedero"
        Me.colNombreMonedero.Visible = True
        Me.colNombreMonedero.VisibleIndex = 1
        Me.colClaseTarjeta.FieldName = "ClaseTarjeta"
        Me.colClaseTarjeta.Name = "colClaseTarjeta"
        Me.colClaseTarjeta.Visible = True
        Me.colClaseTarjeta.VisibleIndex = 2
        Me.colClase.FieldName = "Clase"
        Me.colClase.Name = "colClase"
        Me.colClase.Visible = True
        Me.colClase.VisibleIndex = 3
        Me.colClase2.FieldName = "Clase2"
        Me.colClase2.Name = "colClase2"
        Me.colClase2.Visible = True
        Me.colClase2.VisibleIndex = 4
        Me.colPorcentajePorVenta.FieldName = "PorcentajePorVenta"
        Me.colPorcentajePorVenta.Name = "colPorcentajePorVenta"
        Me.colPorcentajePorVenta.Visible = True
        Me.colPorcentajePorVenta.VisibleIndex = 5
        Me.colPorcentajePorCobro.FieldName = "PorcentajePorCobro"
        Me.colPorcentajePorCobro.Name = "colPorcentajePorCobro"
        Me.colPorcentajePorCobro.Visible = True
        Me.colPorcentajePorCobro.VisibleIndex = 6
        Me.colSoloEfectivo.FieldName = "SoloEfectivo"
        Me.colSoloEfectivo.Name = "colSoloEfectivo"
        Me.colSoloEfectivo.Visible = True
        Me.colSoloEfectivo.VisibleIndex = 7
        Me.colIsTarjetaDescuentos.FieldName = "IsTarjetaDescuentos"
        Me.colIsTarjetaDescuentos.Name = "colIsTarjetaDescuentos"
        Me.colIsTarjetaDescuentos.Visible = True
        Me.colIsTarjetaDescuentos.VisibleIndex = 8
        Me.colNumerosDescuentos.FieldName = "NumerosDescuentos"
        Me.colNumerosDescuentos.Name = "colNumerosDescuentos"
        Me.colNumerosDescuentos.Visible = True
        Me.colNumerosDescuentos.VisibleIndex = 9
        Me.colPorcDescuento.FieldName = "PorcDescuento"
        Me.colPorcDescuento.Name = "colPorcDescuento"
        Me.colPorcDescuento.Visible = True
        Me.colPorcDescuento.VisibleIndex = 10
        Me.colImporteDescuento.FieldName = "ImporteDescuento"
        Me.colImporteDescuento.Name = "colImporteDescuento"
        Me.colImporteDescuento.Visible = True
        Me.colImporteDescuento.VisibleIndex = 11
        Me.colIDProducto1.FieldName = "IDProducto1"
        Me.colIDProducto1.Name = "colIDProducto1"
        Me.colIDProducto1.Visible = True
        Me.colIDProducto1.VisibleIndex = 12
        Me.colIDProducto2.FieldName = "IDProducto2"
        Me.colIDProducto2.Name = "colIDProducto2"
        Me.colIDProducto2.Visible = True
        Me.colIDProducto2.VisibleIndex = 13
        Me.colIDProducto3.FieldName = "IDProducto3"
        Me.colIDProducto3.Name = "colIDProducto3"
        Me.colIDProducto3.Visible = True
        Me.colIDProducto3.VisibleIndex = 14
        Me.colIDProducto4.FieldName = "IDProducto4"
        Me.colIDProducto4.Name = "colIDProducto4"
        Me.colIDProducto4.Visible = True
        Me.colIDProducto4.VisibleIndex = 15
        Me.colTipoProducto.FieldName = "TipoProducto"
        Me.colTipoProducto.Name = "colTipoProducto"
        Me.colTipoProducto.Visible = True
        Me.colTipoProducto.VisibleIndex = 16
        Me.colSQLCode.FieldName = "SQLCode"
        Me.colSQLCode.Name = "colSQLCode"
        Me.colSQLCode.Visible = True
        Me.colSQLCode.VisibleIndex = 17
        Me.colVBCode.FieldName = "VBCode"
        Me.colVBCode.Name = "colVBCode"
        Me.colVBCode.Visible = True
        Me.colVBCode.VisibleIndex = 18
        Me.colIDProductosIntegraSaldo.FieldName = "IDProductosIntegraSaldo"
        Me.colIDProductosIntegraSaldo.Name = "colIDProductosIntegraSaldo"
        Me.colIDProductosIntegraSaldo.Visible = True
        Me.colIDProductosIntegraSaldo.VisibleIndex = 19
        Me.colTipoProductoIntegraSaldo.FieldName = "TipoProductoIntegraSaldo"
        Me.colTipoProductoIntegraSaldo.Name = "colTipoProductoIntegraSaldo"
        Me.colTipoProductoIntegraSaldo.Visible = True
        Me.colTipoProductoIntegraSaldo.VisibleIndex = 20
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.MonederosBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.BandedGridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView2})
        '
        'BandedGridView2
        '
        Me.BandedGridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDMonedero, Me.colTipoMonedero1, Me.colNumeroMonedero, Me.colNombreCompleto, Me.colTelefono, Me.colemail, Me.colContraseña, Me.colIDCliente, Me.colSaldoInicial, Me.colSaldoActual, Me.colFechaAlta, Me.colCreatedBy, Me.colFechaNacimiento})
        Me.BandedGridView2.GridControl = Me.GridControl2
        Me.colIDMonedero.FieldName = "IDMonedero"
        Me.colIDMonedero.Name = "colIDMonedero"
        Me.colIDMonedero.Visible = True
        Me.colIDMonedero.VisibleIndex = 0
        Me.colTipoMonedero1.FieldName = "TipoMonedero1"
        Me.colTipoMonedero1.Name = "colTipoMonedero1"
        Me.colTipoMonedero1.Visible = True
        Me.colTipoMonedero1.VisibleIndex = 1
        Me.colNumeroMonedero.FieldName = "NumeroMonedero"
        Me.colNumeroMonedero.Name = "colNumeroMonedero"
        Me.colNumeroMonedero.Visible = True
        Me.colNumeroMonedero.VisibleIndex = 2
        Me.colNombreCompleto.FieldName = "NombreCompleto"
        Me.colNombreCompleto.Name = "colNombreCompleto"
        Me.colNombreCompleto.Visible = True
        Me.colNombreCompleto.VisibleIndex = 3
        Me.colTelefono.FieldName = "Telefono"
        Me.colTelefono.Name = "colTelefono"
        Me.colTelefono.Visible = True
        Me.colTelefono.VisibleIndex = 4
        Me.colemail.FieldName = "email"
        Me.colemail.Name = "colemail"
        Me.colemail.Visible = True
        Me.colemail.VisibleIndex = 5
        Me.colContraseña.FieldName = "Contraseña"
        Me.colContraseña.Name = "colContraseña"
        Me.colContraseña.Visible = True
        Me.colContraseña.VisibleIndex = 6
        Me.colIDCliente.FieldName = "IDCliente"
        Me.colIDCliente.Name = "colIDCliente"
        Me.colIDCliente.Visible = True
        Me.colIDCliente.VisibleIndex = 7
        Me.colSaldoInicial.FieldName = "SaldoInicial"
        Me.colSaldoInicial.Name = "colSaldoInicial"
        Me.colSaldoInicial.Visible = True
        Me.colSaldoInicial.VisibleIndex = 8
        Me.colSaldoActual.FieldName = "SaldoActual"
        Me.colSaldoActual.Name = "colSaldoActual"
        Me.colSaldoActual.Visible = True
        Me.colSaldoActual.VisibleIndex = 9
        Me.colFechaAlta.FieldName = "FechaAlta"
        Me.colFechaAlta.Name = "colFechaAlta"
        Me.colFechaAlta.Visible = True
        Me.colFechaAlta.VisibleIndex = 10
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.Name = "colCreatedBy"
        Me.colCreatedBy.Visible = True
        Me.colCreatedBy.VisibleIndex = 11
        Me.colFechaNacimiento.FieldName = "FechaNacimiento"
        Me.colFechaNacimiento.Name = "colFechaNacimiento"
        Me.colFechaNacimiento.Visible = True
        Me.colFechaNacimiento.VisibleIndex = 12
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridControl1.Width = 300
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'WalletMainForm
        '
        Me.ClientSize = New System.Drawing.Size(1200, 720)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "WalletMainForm"
        Me.Text = "WalletMainForm"
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents MonederosDS As ElraDor.MonederosDS
    Friend WithEvents MonederosTiposBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents colTipoMonedero As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreMonedero As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colClaseTarjeta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colClase As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colClase2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPorcentajePorVenta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPorcentajePorCobro As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSoloEfectivo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIsTarjetaDescuentos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumerosDescuentos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPorcDescuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporteDescuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDProducto1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDProducto2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDProducto3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDProducto4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSQLCode As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVBCode As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDProductosIntegraSaldo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoProductoIntegraSaldo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents BandedGridView2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents MonederosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDMonedero As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoMonedero1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumeroMonedero As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreCompleto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTelefono As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colemail As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colContraseña As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDCliente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSaldoInicial As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSaldoActual As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaAlta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colFechaNacimiento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
