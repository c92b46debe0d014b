Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClientsForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ClientesBindingSource = New System.Windows.Forms.BindingSource()
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.BuscarLabel = New DevExpress.XtraBars.BarStaticItem()
        Me.SYSAVIA = New MbDataSet()
        Me.RepositoryItemRadioGroup1 = New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colIDCliente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreCliente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRFC = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoTercero = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCalle = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNExterior = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNInterior = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCodPostal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCiudad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPais = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colColonia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReferencia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTelefono = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colemail = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMunicipio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPorcGanacia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioLista = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colResidencia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSubcuenta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLimiteCredito = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNacionalidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFechaSaldo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colGrupoComercial = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescuentoDefault = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCategoria1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBanco1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClabe1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBanco2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colClabe2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSaldoInicial = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colContacto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCuentaCliente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCuentaOtros = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCuentaProveedor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBValor5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.ReportesProveedores = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colValor10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPF_ApellidoMaterno = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPF_ApellidoPaterno = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPF_Nombre = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDiasCredito = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.LayoutView1 = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        Me.EdicionClientes = New System.Windows.Forms.BindingSource()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.colSAT_UsoCFDI = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.ReportesClientes = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.colDiasEntrega = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.colBanco_Alias = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBanco_Moneda = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBanco_MontoMaximoPago = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBanco_RespuestaOperacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.colBanco_CIE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBanco_CIE_Referencia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBanco_CIE_Concepto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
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
        'Status
        '
        Me.Status.Caption = "Status"
        Me.Status.Name = "Status"
        '
        'BuscarLabel
        '
        Me.BuscarLabel.Caption = "BuscarLabel"
        Me.BuscarLabel.Name = "BuscarLabel"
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
        'BarButtonItem19
        '
        Me.BarButtonItem19.Caption = "BarButtonItem19"
        Me.BarButtonItem19.Name = "BarButtonItem19"
        '
        'BarButtonItem18
        '
        Me.BarButtonItem18.Caption = "BarButtonItem18"
        Me.BarButtonItem18.Name = "BarButtonItem18"
        '
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = "BarButtonItem20"
        Me.BarButtonItem20.Name = "BarButtonItem20"
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Caption = "BarButtonItem21"
        Me.BarButtonItem21.Name = "BarButtonItem21"
        '
        'BarButtonItem22
        '
        Me.BarButtonItem22.Caption = "BarButtonItem22"
        Me.BarButtonItem22.Name = "BarButtonItem22"
        '
        'BarButtonItem23
        '
        Me.BarButtonItem23.Caption = "BarButtonItem23"
        Me.BarButtonItem23.Name = "BarButtonItem23"
        '
        'BarButtonItem24
        '
        Me.BarButtonItem24.Caption = "BarButtonItem24"
        Me.BarButtonItem24.Name = "BarButtonItem24"
        '
        'BarButtonItem25
        '
        Me.BarButtonItem25.Caption = "BarButtonItem25"
        Me.BarButtonItem25.Name = "BarButtonItem25"
        '
        'BarButtonItem26
        '
        Me.BarButtonItem26.Caption = "BarButtonItem26"
        Me.BarButtonItem26.Name = "BarButtonItem26"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.Status, Me.BuscarLabel, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem19, Me.BarButtonItem18, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem23, Me.BarButtonItem24, Me.BarButtonItem25, Me.BarButtonItem26})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.Pages.Add(Me.RibbonPage2)
        Me.RibbonControl.Pages.Add(Me.RibbonPage3)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup4)
        Me.RibbonPage1.Groups.Add(Me.ReportesProveedores)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup6)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup7)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup8)
        Me.RibbonPage1.Groups.Add(Me.ReportesClientes)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup5)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPage2.Text = "RibbonPage2"
        Me.RibbonPage3.Text = "RibbonPage3"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.Status)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BuscarLabel)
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
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem19)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem18)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem20)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem21)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem22)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem23)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem24)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem25)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem26)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        Me.ReportesProveedores.Text = "ReportesProveedores"
        Me.RibbonPageGroup6.Text = "RibbonPageGroup6"
        Me.RibbonPageGroup7.Text = "RibbonPageGroup7"
        Me.RibbonPageGroup8.Text = "RibbonPageGroup8"
        Me.ReportesClientes.Text = "ReportesClientes"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'ClientesBindingSource
        '
        Me.ClientesBindingSource.DataMember = "Clientes"
        Me.ClientesBindingSource.DataSource = Me.SYSAVIA
        '
        'EdicionClientes
        '
        Me.EdicionClientes.DataMember = "Clientes"
        Me.EdicionClientes.DataSource = Me.SYSAVIA
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ClientesBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.LayoutView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDCliente, Me.colNombreCliente, Me.colRFC, Me.colTipo, Me.colTipoTercero, Me.colCalle, Me.colNExterior, Me.colNInterior, Me.colCodPostal, Me.colCiudad, Me.colEstado, Me.colPais, Me.colColonia, Me.colReferencia, Me.colTelefono, Me.colemail, Me.colMunicipio, Me.colPorcGanacia, Me.colPrecioLista, Me.colResidencia, Me.colSubcuenta, Me.colLimiteCredito, Me.colNacionalidad, Me.colFechaSaldo, Me.colGrupoComercial, Me.colDescuentoDefault, Me.colCategoria1, Me.colNValor1, Me.colBanco1, Me.colClabe1, Me.colBanco2, Me.colClabe2, Me.colSaldoInicial, Me.colContacto, Me.colCuentaCliente, Me.colCuentaOtros, Me.colCuentaProveedor, Me.colBValor1, Me.colBValor2, Me.colBValor3, Me.colBValor4, Me.colBValor5, Me.colFecha1, Me.colFecha2, Me.colFecha3, Me.colNValor2, Me.colNValor3, Me.colNValor4, Me.colNValor5, Me.colValor1, Me.colValor2, Me.colValor3, Me.colValor4, Me.colValor5, Me.colValor10, Me.colValor11, Me.colValor12, Me.colValor13, Me.colValor14, Me.colValor15, Me.colValor16, Me.colValor17, Me.colValor18, Me.colValor19, Me.colValor20, Me.colValor6, Me.colValor7, Me.colValor8, Me.colValor9, Me.colPF_ApellidoMaterno, Me.colPF_ApellidoPaterno, Me.colPF_Nombre, Me.colDiasCredito})
        Me.GridView1.GridControl = Me.GridControl1
        Me.colIDCliente.FieldName = "IDCliente"
        Me.colIDCliente.Name = "colIDCliente"
        Me.colIDCliente.Visible = True
        Me.colIDCliente.VisibleIndex = 0
        Me.colNombreCliente.FieldName = "NombreCliente"
        Me.colNombreCliente.Name = "colNombreCliente"
        Me.colNombreCliente.Visible = True
        Me.colNombreCliente.VisibleIndex = 1
        Me.colRFC.FieldName = "RFC"
        Me.colRFC.Name = "colRFC"
        Me.colRFC.Visible = True
        Me.colRFC.VisibleIndex = 2
        Me.colTipo.FieldName = "Tipo"
        Me.colTipo.Name = "colTipo"
        Me.colTipo.Visible = True
        Me.colTipo.VisibleIndex = 3
        Me.colTipoTercero.FieldName = "TipoTercero"
        Me.colTipoTercero.Name = "colTipoTercero"
        Me.colTipoTercero.Visible = True
        Me.colTipoTercero.VisibleIndex = 4
        Me.colCalle.FieldName = "Calle"
        Me.colCalle.Name = "colCalle"
        Me.colCalle.Visible = True
        Me.colCalle.VisibleIndex = 5
        Me.colNExterior.FieldName = "NExterior"
        Me.colNExterior.Name = "colNExterior"
        Me.colNExterior.Visible = True
        Me.colNExterior.VisibleIndex = 6
        Me.colNInterior.FieldName = "NInterior"
        Me.colNInterior.Name = "colNInterior"
        Me.colNInterior.Visible = True
        Me.colNInterior.VisibleIndex = 7
        Me.colCodPostal.FieldName = "CodPostal"
        Me.colCodPostal.Name = "colCodPostal"
        Me.colCodPostal.Visible = True
        Me.colCodPostal.VisibleIndex = 8
        Me.colCiudad.FieldName = "Ciudad"
        Me.colCiudad.Name = "colCiudad"
        Me.colCiudad.Visible = True
        Me.colCiudad.VisibleIndex = 9
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.Name = "colEstado"
        Me.colEstado.Visible = True
        Me.colEstado.VisibleIndex = 10
        Me.colPais.FieldName = "Pais"
        Me.colPais.Name = "colPais"
        Me.colPais.Visible = True
        Me.colPais.VisibleIndex = 11
        Me.colColonia.FieldName = "Colonia"
        Me.colColonia.Name = "colColonia"
        Me.colColonia.Visible = True
        Me.colColonia.VisibleIndex = 12
        Me.colReferencia.FieldName = "Referencia"
        Me.colReferencia.Name = "colReferencia"
        Me.colReferencia.Visible = True
        Me.colReferencia.VisibleIndex = 13
        Me.colTelefono.FieldName = "Telefono"
        Me.colTelefono.Name = "colTelefono"
        Me.colTelefono.Visible = True
        Me.colTelefono.VisibleIndex = 14
        Me.colemail.FieldName = "email"
        Me.colemail.Name = "colemail"
        Me.colemail.Visible = True
        Me.colemail.VisibleIndex = 15
        Me.colMunicipio.FieldName = "Municipio"
        Me.colMunicipio.Name = "colMunicipio"
        Me.colMunicipio.Visible = True
        Me.colMunicipio.VisibleIndex = 16
        Me.colPorcGanacia.FieldName = "PorcGanacia"
        Me.colPorcGanacia.Name = "colPorcGanacia"
        Me.colPorcGanacia.Visible = True
        Me.colPorcGanacia.VisibleIndex = 17
        Me.colPrecioLista.FieldName = "PrecioLista"
        Me.colPrecioLista.Name = "colPrecioLista"
        Me.colPrecioLista.Visible = True
        Me.colPrecioLista.VisibleIndex = 18
        Me.colResidencia.FieldName = "Residencia"
        Me.colResidencia.Name = "colResidencia"
        Me.colResidencia.Visible = True
        Me.colResidencia.VisibleIndex = 19
        Me.colSubcuenta.FieldName = "Subcuenta"
        Me.colSubcuenta.Name = "colSubcuenta"
        Me.colSubcuenta.Visible = True
        Me.colSubcuenta.VisibleIndex = 20
        Me.colLimiteCredito.FieldName = "LimiteCredito"
        Me.colLimiteCredito.Name = "colLimiteCredito"
        Me.colLimiteCredito.Visible = True
        Me.colLimiteCredito.VisibleIndex = 21
        Me.colNacionalidad.FieldName = "Nacionalidad"
        Me.colNacionalidad.Name = "colNacionalidad"
        Me.colNacionalidad.Visible = True
        Me.colNacionalidad.VisibleIndex = 22
        Me.colFechaSaldo.FieldName = "FechaSaldo"
        Me.colFechaSaldo.Name = "colFechaSaldo"
        Me.colFechaSaldo.Visible = True
        Me.colFechaSaldo.VisibleIndex = 23
        Me.colGrupoComercial.FieldName = "GrupoComercial"
        Me.colGrupoComercial.Name = "colGrupoComercial"
        Me.colGrupoComercial.Visible = True
        Me.colGrupoComercial.VisibleIndex = 24
        Me.colDescuentoDefault.FieldName = "DescuentoDefault"
        Me.colDescuentoDefault.Name = "colDescuentoDefault"
        Me.colDescuentoDefault.Visible = True
        Me.colDescuentoDefault.VisibleIndex = 25
        Me.colCategoria1.FieldName = "Categoria1"
        Me.colCategoria1.Name = "colCategoria1"
        Me.colCategoria1.Visible = True
        Me.colCategoria1.VisibleIndex = 26
        Me.colNValor1.FieldName = "NValor1"
        Me.colNValor1.Name = "colNValor1"
        Me.colNValor1.Visible = True
        Me.colNValor1.VisibleIndex = 27
        Me.colBanco1.FieldName = "Banco1"
        Me.colBanco1.Name = "colBanco1"
        Me.colBanco1.Visible = True
        Me.colBanco1.VisibleIndex = 28
        Me.colClabe1.FieldName = "Clabe1"
        Me.colClabe1.Name = "colClabe1"
        Me.colClabe1.Visible = True
        Me.colClabe1.VisibleIndex = 29
        Me.colBanco2.FieldName = "Banco2"
        Me.colBanco2.Name = "colBanco2"
        Me.colBanco2.Visible = True
        Me.colBanco2.VisibleIndex = 30
        Me.colClabe2.FieldName = "Clabe2"
        Me.colClabe2.Name = "colClabe2"
        Me.colClabe2.Visible = True
        Me.colClabe2.VisibleIndex = 31
        Me.colSaldoInicial.FieldName = "SaldoInicial"
        Me.colSaldoInicial.Name = "colSaldoInicial"
        Me.colSaldoInicial.Visible = True
        Me.colSaldoInicial.VisibleIndex = 32
        Me.colContacto.FieldName = "Contacto"
        Me.colContacto.Name = "colContacto"
        Me.colContacto.Visible = True
        Me.colContacto.VisibleIndex = 33
        Me.colCuentaCliente.FieldName = "CuentaCliente"
        Me.colCuentaCliente.Name = "colCuentaCliente"
        Me.colCuentaCliente.Visible = True
        Me.colCuentaCliente.VisibleIndex = 34
        Me.colCuentaOtros.FieldName = "CuentaOtros"
        Me.colCuentaOtros.Name = "colCuentaOtros"
        Me.colCuentaOtros.Visible = True
        Me.colCuentaOtros.VisibleIndex = 35
        Me.colCuentaProveedor.FieldName = "CuentaProveedor"
        Me.colCuentaProveedor.Name = "colCuentaProveedor"
        Me.colCuentaProveedor.Visible = True
        Me.colCuentaProveedor.VisibleIndex = 36
        Me.colBValor1.FieldName = "BValor1"
        Me.colBValor1.Name = "colBValor1"
        Me.colBValor1.Visible = True
        Me.colBValor1.VisibleIndex = 37
        Me.colBValor2.FieldName = "BValor2"
        Me.colBValor2.Name = "colBValor2"
        Me.colBValor2.Visible = True
        Me.colBValor2.VisibleIndex = 38
        Me.colBValor3.FieldName = "BValor3"
        Me.colBValor3.Name = "colBValor3"
        Me.colBValor3.Visible = True
        Me.colBValor3.VisibleIndex = 39
        Me.colBValor4.FieldName = "BValor4"
        Me.colBValor4.Name = "colBValor4"
        Me.colBValor4.Visible = True
        Me.colBValor4.VisibleIndex = 40
        Me.colBValor5.FieldName = "BValor5"
        Me.colBValor5.Name = "colBValor5"
        Me.colBValor5.Visible = True
        Me.colBValor5.VisibleIndex = 41
        Me.colFecha1.FieldName = "Fecha1"
        Me.colFecha1.Name = "colFecha1"
        Me.colFecha1.Visible = True
        Me.colFecha1.VisibleIndex = 42
        Me.colFecha2.FieldName = "Fecha2"
        Me.colFecha2.Name = "colFecha2"
        Me.colFecha2.Visible = True
        Me.colFecha2.VisibleIndex = 43
        Me.colFecha3.FieldName = "Fecha3"
        Me.colFecha3.Name = "colFecha3"
        Me.colFecha3.Visible = True
        Me.colFecha3.VisibleIndex = 44
        Me.colNValor2.FieldName = "NValor2"
        Me.colNValor2.Name = "colNValor2"
        Me.colNValor2.Visible = True
        Me.colNValor2.VisibleIndex = 45
        Me.colNValor3.FieldName = "NValor3"
        Me.colNValor3.Name = "colNValor3"
        Me.colNValor3.Visible = True
        Me.colNValor3.VisibleIndex = 46
        Me.colNValor4.FieldName = "NValor4"
        Me.colNValor4.Name = "colNValor4"
        Me.colNValor4.Visible = True
        Me.colNValor4.VisibleIndex = 47
        Me.colNValor5.FieldName = "NValor5"
        Me.colNValor5.Name = "colNValor5"
        Me.colNValor5.Visible = True
        Me.colNValor5.VisibleIndex = 48
        Me.colValor1.FieldName = "Valor1"
        Me.colValor1.Name = "colValor1"
        Me.colValor1.Visible = True
        Me.colValor1.VisibleIndex = 49
        Me.colValor2.FieldName = "Valor2"
        Me.colValor2.Name = "colValor2"
        Me.colValor2.Visible = True
        Me.colValor2.VisibleIndex = 50
        Me.colValor3.FieldName = "Valor3"
        Me.colValor3.Name = "colValor3"
        Me.colValor3.Visible = True
        Me.colValor3.VisibleIndex = 51
        Me.colValor4.FieldName = "Valor4"
        Me.colValor4.Name = "colValor4"
        Me.colValor4.Visible = True
        Me.colValor4.VisibleIndex = 52
        Me.colValor5.FieldName = "Valor5"
        Me.colValor5.Name = "colValor5"
        Me.colValor5.Visible = True
        Me.colValor5.VisibleIndex = 53
        Me.colValor10.FieldName = "Valor10"
        Me.colValor10.Name = "colValor10"
        Me.colValor10.Visible = True
        Me.colValor10.VisibleIndex = 54
        Me.colValor11.FieldName = "Valor11"
        Me.colValor11.Name = "colValor11"
        Me.colValor11.Visible = True
        Me.colValor11.VisibleIndex = 55
        Me.colValor12.FieldName = "Valor12"
        Me.colValor12.Name = "colValor12"
        Me.colValor12.Visible = True
        Me.colValor12.VisibleIndex = 56
        Me.colValor13.FieldName = "Valor13"
        Me.colValor13.Name = "colValor13"
        Me.colValor13.Visible = True
        Me.colValor13.VisibleIndex = 57
        Me.colValor14.FieldName = "Valor14"
        Me.colValor14.Name = "colValor14"
        Me.colValor14.Visible = True
        Me.colValor14.VisibleIndex = 58
        Me.colValor15.FieldName = "Valor15"
        Me.colValor15.Name = "colValor15"
        Me.colValor15.Visible = True
        Me.colValor15.VisibleIndex = 59
        Me.colValor16.FieldName = "Valor16"
        Me.colValor16.Name = "colValor16"
        Me.colValor16.Visible = True
        Me.colValor16.VisibleIndex = 60
        Me.colValor17.FieldName = "Valor17"
        Me.colValor17.Name = "colValor17"
        Me.colValor17.Visible = True
        Me.colValor17.VisibleIndex = 61
        Me.colValor18.FieldName = "Valor18"
        Me.colValor18.Name = "colValor18"
        Me.colValor18.Visible = True
        Me.colValor18.VisibleIndex = 62
        Me.colValor19.FieldName = "Valor19"
        Me.colValor19.Name = "colValor19"
        Me.colValor19.Visible = True
        Me.colValor19.VisibleIndex = 63
        Me.colValor20.FieldName = "Valor20"
        Me.colValor20.Name = "colValor20"
        Me.colValor20.Visible = True
        Me.colValor20.VisibleIndex = 64
        Me.colValor6.FieldName = "Valor6"
        Me.colValor6.Name = "colValor6"
        Me.colValor6.Visible = True
        Me.colValor6.VisibleIndex = 65
        Me.colValor7.FieldName = "Valor7"
        Me.colValor7.Name = "colValor7"
        Me.colValor7.Visible = True
        Me.colValor7.VisibleIndex = 66
        Me.colValor8.FieldName = "Valor8"
        Me.colValor8.Name = "colValor8"
        Me.colValor8.Visible = True
        Me.colValor8.VisibleIndex = 67
        Me.colValor9.FieldName = "Valor9"
        Me.colValor9.Name = "colValor9"
        Me.colValor9.Visible = True
        Me.colValor9.VisibleIndex = 68
        Me.colPF_ApellidoMaterno.FieldName = "PF_ApellidoMaterno"
        Me.colPF_ApellidoMaterno.Name = "colPF_ApellidoMaterno"
        Me.colPF_ApellidoMaterno.Visible = True
        Me.colPF_ApellidoMaterno.VisibleIndex = 69
        Me.colPF_ApellidoPaterno.FieldName = "PF_ApellidoPaterno"
        Me.colPF_ApellidoPaterno.Name = "colPF_ApellidoPaterno"
        Me.colPF_ApellidoPaterno.Visible = True
        Me.colPF_ApellidoPaterno.VisibleIndex = 70
        Me.colPF_Nombre.FieldName = "PF_Nombre"
        Me.colPF_Nombre.Name = "colPF_Nombre"
        Me.colPF_Nombre.Visible = True
        Me.colPF_Nombre.VisibleIndex = 71
        Me.colDiasCredito.FieldName = "DiasCredito"
        Me.colDiasCredito.Name = "colDiasCredito"
        Me.colDiasCredito.Visible = True
        Me.colDiasCredito.VisibleIndex = 72
        '
        'LayoutView1
        '
        Me.LayoutView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSAT_UsoCFDI, Me.colDiasEntrega, Me.colBanco_Alias, Me.colBanco_Moneda, Me.colBanco_MontoMaximoPago, Me.colBanco_RespuestaOperacion, Me.colBanco_CIE, Me.colBanco_CIE_Referencia, Me.colBanco_CIE_Concepto})
        Me.LayoutView1.GridControl = Me.GridControl1
        Me.colSAT_UsoCFDI.FieldName = "SAT_UsoCFDI"
        Me.colSAT_UsoCFDI.Name = "colSAT_UsoCFDI"
        Me.colSAT_UsoCFDI.Visible = True
        Me.colSAT_UsoCFDI.VisibleIndex = 0
        Me.colDiasEntrega.FieldName = "DiasEntrega"
        Me.colDiasEntrega.Name = "colDiasEntrega"
        Me.colDiasEntrega.Visible = True
        Me.colDiasEntrega.VisibleIndex = 1
        Me.colBanco_Alias.FieldName = "Banco_Alias"
        Me.colBanco_Alias.Name = "colBanco_Alias"
        Me.colBanco_Alias.Visible = True
        Me.colBanco_Alias.VisibleIndex = 2
        Me.colBanco_Moneda.FieldName = "Banco_Moneda"
        Me.colBanco_Moneda.Name = "colBanco_Moneda"
        Me.colBanco_Moneda.Visible = True
        Me.colBanco_Moneda.VisibleIndex = 3
        Me.colBanco_MontoMaximoPago.FieldName = "Banco_MontoMaximoPago"
        Me.colBanco_MontoMaximoPago.Name = "colBanco_MontoMaximoPago"
        Me.colBanco_MontoMaximoPago.Visible = True
        Me.colBanco_MontoMaximoPago.VisibleIndex = 4
        Me.colBanco_RespuestaOperacion.FieldName = "Banco_RespuestaOperacion"
        Me.colBanco_RespuestaOperacion.Name = "colBanco_RespuestaOperacion"
        Me.colBanco_RespuestaOperacion.Visible = True
        Me.colBanco_RespuestaOperacion.VisibleIndex = 5
        Me.colBanco_CIE.FieldName = "Banco_CIE"
        Me.colBanco_CIE.Name = "colBanco_CIE"
        Me.colBanco_CIE.Visible = True
        Me.colBanco_CIE.VisibleIndex = 6
        Me.colBanco_CIE_Referencia.FieldName = "Banco_CIE_Referencia"
        Me.colBanco_CIE_Referencia.Name = "colBanco_CIE_Referencia"
        Me.colBanco_CIE_Referencia.Visible = True
        Me.colBanco_CIE_Referencia.VisibleIndex = 7
        Me.colBanco_CIE_Concepto.FieldName = "Banco_CIE_Concepto"
        Me.colBanco_CIE_Concepto.Name = "colBanco_CIE_Concepto"
        Me.colBanco_CIE_Concepto.Visible = True
        Me.colBanco_CIE_Concepto.VisibleIndex = 8
        '
        'ClientPanel
        '
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ClientPanel.Name = "ClientPanel"
        '
        'PanelControl1
        '
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        '
        'TextEdit1
        '
        Me.TextEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextEdit1.Name = "TextEdit1"
        '
        'LabelControl3
        '
        Me.LabelControl3.Text = "LabelControl3"
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl3.Name = "LabelControl3"
        '
        'LabelControl2
        '
        Me.LabelControl2.Text = "LabelControl2"
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.Name = "LabelControl2"
        '
        'LabelControl1
        '
        Me.LabelControl1.Text = "LabelControl1"
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Name = "LabelControl1"
        '
        'RadioGroup1
        '
        Me.RadioGroup1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadioGroup1.Name = "RadioGroup1"
        '
        'LabelControl6
        '
        Me.LabelControl6.Text = "LabelControl6"
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl6.Name = "LabelControl6"
        '
        'LabelControl5
        '
        Me.LabelControl5.Text = "LabelControl5"
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl5.Name = "LabelControl5"
        '
        'LabelControl4
        '
        Me.LabelControl4.Text = "LabelControl4"
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl4.Name = "LabelControl4"
        '
        'LabelControl7
        '
        Me.LabelControl7.Text = "LabelControl7"
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl7.Name = "LabelControl7"
        '
        'ClientsForm
        '
        Me.ClientSize = New System.Drawing.Size(1200, 720)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.RadioGroup1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.TextEdit1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "ClientsForm"
        Me.Text = "ClientsForm"
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents ClientesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents BuscarLabel As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents SYSAVIA As MbDataSet
    Friend WithEvents RepositoryItemRadioGroup1 As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colIDCliente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreCliente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRFC As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoTercero As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCalle As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNExterior As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNInterior As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCodPostal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCiudad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPais As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colColonia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReferencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTelefono As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colemail As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMunicipio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPorcGanacia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioLista As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colResidencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSubcuenta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLimiteCredito As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNacionalidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFechaSaldo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colGrupoComercial As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescuentoDefault As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCategoria1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBanco1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colClabe1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBanco2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colClabe2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSaldoInicial As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colContacto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaCliente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaOtros As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaProveedor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBValor5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents ReportesProveedores As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colValor10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor16 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor20 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPF_ApellidoMaterno As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPF_ApellidoPaterno As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPF_Nombre As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDiasCredito As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents LayoutView1 As DevExpress.XtraGrid.Views.Layout.LayoutView
    Friend WithEvents EdicionClientes As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colSAT_UsoCFDI As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents ReportesClientes As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colDiasEntrega As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colBanco_Alias As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBanco_Moneda As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBanco_MontoMaximoPago As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBanco_RespuestaOperacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colBanco_CIE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBanco_CIE_Referencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBanco_CIE_Concepto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand8 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BarButtonItem26 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
