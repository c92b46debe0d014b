Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BranchScheduleForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.SYSAVIA = New ElraDor.MbDataSet()
        Me.SucursalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colNumSuc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreSucursal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreCorto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colemail = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDEmpresa = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCalle = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNExterior = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNInterior = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colColonia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCiudad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMunicipio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCP = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPais = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReferencia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSAT_ClaveEnt = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTelefonos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEncargado1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEncargado2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEncargado3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCuentaAlmacen = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCuentaCosto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCuentaDepreciacion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCuentaDescuento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCuentaIngresos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLunesEntrada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.colLunesSalida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLunesEntrada1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLunesSalida1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLunesEntrada2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLunesSalida2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMartesEntrada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMartesSalida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMartesEntrada1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMartesSalida1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMartesEntrada2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMartesSalida2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMiercolesEntrada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMiercolesSalida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMiercolesEntrada1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMiercolesSalida1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMiercolesEntrada2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMiercolesSalida2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colJuevesEntrada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colJuevesSalida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colJuevesEntrada1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colJuevesSalida1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colJuevesEntrada2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colJuevesSalida2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colViernesEntrada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colViernesSalida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colViernesEntrada1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colViernesSalida1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colViernesEntrada2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colViernesSalida2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSabadoEntrada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSabadoSalida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSabadoEntrada1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSabadoSalida1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSabadoEntrada2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSabadoSalida2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDomingoEntrada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDomingoSalida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDomingoEntrada1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDomingoSalida1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDomingoEntrada2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDomingoSalida2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNValor3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSerieCFDI = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colImpuestoHospedaje = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemToggleSwitch1 = New DevExpress.XtraEditors.Repository.RepositoryItemToggleSwitch()
        Me.colTasaIVA = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrecioListaBase = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colMontoMaximoRequisiciones = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumSucCEDIS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDiferenciaHoras = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemCheckedComboBoxEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.colSAT_IDColonia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSAT_IDLocalidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSAT_IDMunicipio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand13 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand14 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colSAT_IDEstado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand9 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand10 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand11 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand12 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.SuspendLayout()
        '
        'SYSAVIA
        '
        Me.SYSAVIA.DataSetName = "MbDataSet"
        Me.SYSAVIA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SucursalesBindingSource
        '
        Me.SucursalesBindingSource.DataMember = "Sucursales"
        Me.SucursalesBindingSource.DataSource = Me.SYSAVIA
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        '
        'Status
        '
        Me.Status.Caption = "Status"
        Me.Status.Edit = Me.RepositoryItemProgressBar1
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.Status, Me.BarButtonItem7})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemProgressBar1, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemDateEdit1, Me.RepositoryItemToggleSwitch1, Me.RepositoryItemComboBox1, Me.RepositoryItemCheckedComboBoxEdit1})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.Status})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem7})
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.SucursalesBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colNumSuc, Me.colNombreSucursal, Me.colNombreCorto, Me.colemail, Me.colIDEmpresa, Me.colCalle, Me.colNExterior, Me.colNInterior, Me.colColonia, Me.colCiudad, Me.colMunicipio, Me.colEstado, Me.colCP, Me.colPais, Me.colReferencia, Me.colSAT_ClaveEnt, Me.colTelefonos, Me.colEncargado1, Me.colEncargado2, Me.colEncargado3, Me.colCuentaAlmacen, Me.colCuentaCosto, Me.colCuentaDepreciacion, Me.colCuentaDescuento, Me.colCuentaIngresos, Me.colLunesEntrada, Me.colLunesSalida, Me.colLunesEntrada1, Me.colLunesSalida1, Me.colLunesEntrada2, Me.colLunesSalida2, Me.colMartesEntrada, Me.colMartesSalida, Me.colMartesEntrada1, Me.colMartesSalida1, Me.colMartesEntrada2, Me.colMartesSalida2, Me.colMiercolesEntrada, Me.colMiercolesSalida, Me.colMiercolesEntrada1, Me.colMiercolesSalida1, Me.colMiercolesEntrada2, Me.colMiercolesSalida2, Me.colJuevesEntrada, Me.colJuevesSalida, Me.colJuevesEntrada1, Me.colJuevesSalida1, Me.colJuevesEntrada2, Me.colJuevesSalida2, Me.colViernesEntrada, Me.colViernesSalida, Me.colViernesEntrada1, Me.colViernesSalida1, Me.colViernesEntrada2, Me.colViernesSalida2, Me.colSabadoEntrada, Me.colSabadoSalida, Me.colSabadoEntrada1, Me.colSabadoSalida1, Me.colSabadoEntrada2, Me.colSabadoSalida2, Me.colDomingoEntrada, Me.colDomingoSalida, Me.colDomingoEntrada1, Me.colDomingoSalida1, Me.colDomingoEntrada2, Me.colDomingoSalida2, Me.colNValor1, Me.colNValor2, Me.colNValor3, Me.colValor1, Me.colValor2, Me.colValor3, Me.colSerieCFDI, Me.colImpuestoHospedaje, Me.colTasaIVA, Me.colPrecioListaBase, Me.colMontoMaximoRequisiciones, Me.colNumSucCEDIS, Me.colDiferenciaHoras, Me.colSAT_IDColonia, Me.colSAT_IDLocalidad, Me.colSAT_IDMunicipio, Me.colSAT_IDEstado})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colNumSuc.FieldName = "NumSuc"
        Me.colNumSuc.VisibleIndex = 0
        Me.colNombreSucursal.FieldName = "NombreSucursal"
        Me.colNombreSucursal.VisibleIndex = 1
        Me.colNombreCorto.FieldName = "NombreCorto"
        Me.colNombreCorto.VisibleIndex = 2
        Me.colemail.FieldName = "email"
        Me.colemail.VisibleIndex = 3
        Me.colIDEmpresa.FieldName = "IDEmpresa"
        Me.colIDEmpresa.VisibleIndex = 4
        Me.colCalle.FieldName = "Calle"
        Me.colCalle.VisibleIndex = 5
        Me.colNExterior.FieldName = "NExterior"
        Me.colNExterior.VisibleIndex = 6
        Me.colNInterior.FieldName = "NInterior"
        Me.colNInterior.VisibleIndex = 7
        Me.colColonia.FieldName = "Colonia"
        Me.colColonia.VisibleIndex = 8
        Me.colCiudad.FieldName = "Ciudad"
        Me.colCiudad.VisibleIndex = 9
        Me.colMunicipio.FieldName = "Municipio"
        Me.colMunicipio.VisibleIndex = 10
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.VisibleIndex = 11
        Me.colCP.FieldName = "CP"
        Me.colCP.VisibleIndex = 12
        Me.colPais.FieldName = "Pais"
        Me.colPais.VisibleIndex = 13
        Me.colReferencia.FieldName = "Referencia"
        Me.colReferencia.VisibleIndex = 14
        Me.colSAT_ClaveEnt.FieldName = "SAT_ClaveEnt"
        Me.colSAT_ClaveEnt.VisibleIndex = 15
        Me.colTelefonos.FieldName = "Telefonos"
        Me.colTelefonos.VisibleIndex = 16
        Me.colEncargado1.FieldName = "Encargado1"
        Me.colEncargado1.VisibleIndex = 17
        Me.colEncargado2.FieldName = "Encargado2"
        Me.colEncargado2.VisibleIndex = 18
        Me.colEncargado3.FieldName = "Encargado3"
        Me.colEncargado3.VisibleIndex = 19
        Me.colCuentaAlmacen.FieldName = "CuentaAlmacen"
        Me.colCuentaAlmacen.VisibleIndex = 20
        Me.colCuentaCosto.FieldName = "CuentaCosto"
        Me.colCuentaCosto.VisibleIndex = 21
        Me.colCuentaDepreciacion.FieldName = "CuentaDepreciacion"
        Me.colCuentaDepreciacion.VisibleIndex = 22
        Me.colCuentaDescuento.FieldName = "CuentaDescuento"
        Me.colCuentaDescuento.VisibleIndex = 23
        Me.colCuentaIngresos.FieldName = "CuentaIngresos"
        Me.colCuentaIngresos.VisibleIndex = 24
        Me.colLunesEntrada.FieldName = "LunesEntrada"
        Me.colLunesEntrada.VisibleIndex = 25
        Me.colLunesSalida.FieldName = "LunesSalida"
        Me.colLunesSalida.VisibleIndex = 26
        Me.colLunesEntrada1.FieldName = "LunesEntrada1"
        Me.colLunesEntrada1.VisibleIndex = 27
        Me.colLunesSalida1.FieldName = "LunesSalida1"
        Me.colLunesSalida1.VisibleIndex = 28
        Me.colLunesEntrada2.FieldName = "LunesEntrada2"
        Me.colLunesEntrada2.VisibleIndex = 29
        Me.colLunesSalida2.FieldName = "LunesSalida2"
        Me.colLunesSalida2.VisibleIndex = 30
        Me.colMartesEntrada.FieldName = "MartesEntrada"
        Me.colMartesEntrada.VisibleIndex = 31
        Me.colMartesSalida.FieldName = "MartesSalida"
        Me.colMartesSalida.VisibleIndex = 32
        Me.colMartesEntrada1.FieldName = "MartesEntrada1"
        Me.colMartesEntrada1.VisibleIndex = 33
        Me.colMartesSalida1.FieldName = "MartesSalida1"
        Me.colMartesSalida1.VisibleIndex = 34
        Me.colMartesEntrada2.FieldName = "MartesEntrada2"
        Me.colMartesEntrada2.VisibleIndex = 35
        Me.colMartesSalida2.FieldName = "MartesSalida2"
        Me.colMartesSalida2.VisibleIndex = 36
        Me.colMiercolesEntrada.FieldName = "MiercolesEntrada"
        Me.colMiercolesEntrada.VisibleIndex = 37
        Me.colMiercolesSalida.FieldName = "MiercolesSalida"
        Me.colMiercolesSalida.VisibleIndex = 38
        Me.colMiercolesEntrada1.FieldName = "MiercolesEntrada1"
        Me.colMiercolesEntrada1.VisibleIndex = 39
        Me.colMiercolesSalida1.FieldName = "MiercolesSalida1"
        Me.colMiercolesSalida1.VisibleIndex = 40
        Me.colMiercolesEntrada2.FieldName = "MiercolesEntrada"
        Me.colMiercolesEntrada2.VisibleIndex = 41
        Me.colMiercolesSalida2.FieldName = "MiercolesSalida"
        Me.colMiercolesSalida2.VisibleIndex = 42
        Me.colJuevesEntrada.FieldName = "JuevesEntrada"
        Me.colJuevesEntrada.VisibleIndex = 43
        Me.colJuevesSalida.FieldName = "JuevesSalida"
        Me.colJuevesSalida.VisibleIndex = 44
        Me.colJuevesEntrada1.FieldName = "JuevesEntrada1"
        Me.colJuevesEntrada1.VisibleIndex = 45
        Me.colJuevesSalida1.FieldName = "JuevesSalida1"
        Me.colJuevesSalida1.VisibleIndex = 46
        Me.colJuevesEntrada2.FieldName = "JuevesEntrada"
        Me.colJuevesEntrada2.VisibleIndex = 47
        Me.colJuevesSalida2.FieldName = "JuevesSalida"
        Me.colJuevesSalida2.VisibleIndex = 48
        Me.colViernesEntrada.FieldName = "ViernesEntrada"
        Me.colViernesEntrada.VisibleIndex = 49
        Me.colViernesSalida.FieldName = "ViernesSalida"
        Me.colViernesSalida.VisibleIndex = 50
        Me.colViernesEntrada1.FieldName = "ViernesEntrada1"
        Me.colViernesEntrada1.VisibleIndex = 51
        Me.colViernesSalida1.FieldName = "ViernesSalida1"
        Me.colViernesSalida1.VisibleIndex = 52
        Me.colViernesEntrada2.FieldName = "ViernesEntrada"
        Me.colViernesEntrada2.VisibleIndex = 53
        Me.colViernesSalida2.FieldName = "ViernesSalida"
        Me.colViernesSalida2.VisibleIndex = 54
        Me.colSabadoEntrada.FieldName = "SabadoEntrada"
        Me.colSabadoEntrada.VisibleIndex = 55
        Me.colSabadoSalida.FieldName = "SabadoSalida"
        Me.colSabadoSalida.VisibleIndex = 56
        Me.colSabadoEntrada1.FieldName = "SabadoEntrada1"
        Me.colSabadoEntrada1.VisibleIndex = 57
        Me.colSabadoSalida1.FieldName = "SabadoSalida1"
        Me.colSabadoSalida1.VisibleIndex = 58
        Me.colSabadoEntrada2.FieldName = "SabadoEntrada"
        Me.colSabadoEntrada2.VisibleIndex = 59
        Me.colSabadoSalida2.FieldName = "SabadoSalida"
        Me.colSabadoSalida2.VisibleIndex = 60
        Me.colDomingoEntrada.FieldName = "DomingoEntrada"
        Me.colDomingoEntrada.VisibleIndex = 61
        Me.colDomingoSalida.FieldName = "DomingoSalida"
        Me.colDomingoSalida.VisibleIndex = 62
        Me.colDomingoEntrada1.FieldName = "DomingoEntrada1"
        Me.colDomingoEntrada1.VisibleIndex = 63
        Me.colDomingoSalida1.FieldName = "DomingoSalida1"
        Me.colDomingoSalida1.VisibleIndex = 64
        Me.colDomingoEntrada2.FieldName = "DomingoEntrada"
        Me.colDomingoEntrada2.VisibleIndex = 65
        Me.colDomingoSalida2.FieldName = "DomingoSalida"
        Me.colDomingoSalida2.VisibleIndex = 66
        Me.colNValor1.FieldName = "NValor1"
        Me.colNValor1.VisibleIndex = 67
        Me.colNValor2.FieldName = "NValor2"
        Me.colNValor2.VisibleIndex = 68
        Me.colNValor3.FieldName = "NValor3"
        Me.colNValor3.VisibleIndex = 69
        Me.colValor1.FieldName = "Valor1"
        Me.colValor1.VisibleIndex = 70
        Me.colValor2.FieldName = "Valor2"
        Me.colValor2.VisibleIndex = 71
        Me.colValor3.FieldName = "Valor3"
        Me.colValor3.VisibleIndex = 72
        Me.colSerieCFDI.FieldName = "SerieCFDI"
        Me.colSerieCFDI.VisibleIndex = 73
        Me.colImpuestoHospedaje.FieldName = "ImpuestoHospedaje"
        Me.colImpuestoHospedaje.VisibleIndex = 74
        Me.colTasaIVA.FieldName = "TasaIVA"
        Me.colTasaIVA.VisibleIndex = 75
        Me.colPrecioListaBase.FieldName = "PrecioListaBase"
        Me.colPrecioListaBase.VisibleIndex = 76
        Me.colMontoMaximoRequisiciones.FieldName = "MontoMaximoRequisiciones"
        Me.colMontoMaximoRequisiciones.VisibleIndex = 77
        Me.colNumSucCEDIS.FieldName = "NumSucCEDIS"
        Me.colNumSucCEDIS.VisibleIndex = 78
        Me.colDiferenciaHoras.FieldName = "DiferenciaHoras"
        Me.colDiferenciaHoras.VisibleIndex = 79
        Me.colSAT_IDColonia.FieldName = "SAT_IDColonia"
        Me.colSAT_IDColonia.VisibleIndex = 80
        Me.colSAT_IDLocalidad.FieldName = "SAT_IDLocalidad"
        Me.colSAT_IDLocalidad.VisibleIndex = 81
        Me.colSAT_IDMunicipio.FieldName = "SAT_IDMunicipio"
        Me.colSAT_IDMunicipio.VisibleIndex = 82
        Me.colSAT_IDEstado.FieldName = "SAT_IDEstado"
        Me.colSAT_IDEstado.VisibleIndex = 83
        '
        'ClientPanel
        '
        Me.ClientPanel.Controls.Add(Me.GridControl1)
        Me.ClientPanel.Controls.Add(Me.PanelControl1)
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientPanel.Name = "ClientPanel"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.RadioGroup1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Height = 200
        Me.PanelControl1.Name = "PanelControl1"
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "LabelControl3"
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "LabelControl2"
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "LabelControl1"
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Dock = System.Windows.Forms.DockStyle.Top
        '
        'BranchScheduleForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "BranchScheduleForm"
        Me.Text = "BranchScheduleForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents SucursalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colNumSuc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreSucursal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreCorto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colemail As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDEmpresa As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCalle As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNExterior As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNInterior As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colColonia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCiudad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMunicipio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCP As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPais As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReferencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSAT_ClaveEnt As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTelefonos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEncargado1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEncargado2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEncargado3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaAlmacen As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaCosto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaDepreciacion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaDescuento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaIngresos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLunesEntrada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents colLunesSalida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLunesEntrada1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLunesSalida1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLunesEntrada2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLunesSalida2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMartesEntrada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMartesSalida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMartesEntrada1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMartesSalida1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMartesEntrada2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMartesSalida2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMiercolesEntrada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMiercolesSalida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMiercolesEntrada1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMiercolesSalida1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMiercolesEntrada2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMiercolesSalida2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colJuevesEntrada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colJuevesSalida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colJuevesEntrada1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colJuevesSalida1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colJuevesEntrada2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colJuevesSalida2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colViernesEntrada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colViernesSalida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colViernesEntrada1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colViernesSalida1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colViernesEntrada2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colViernesSalida2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSabadoEntrada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSabadoSalida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSabadoEntrada1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSabadoSalida1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSabadoEntrada2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSabadoSalida2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDomingoEntrada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDomingoSalida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDomingoEntrada1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDomingoSalida1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDomingoEntrada2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDomingoSalida2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNValor3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSerieCFDI As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImpuestoHospedaje As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemToggleSwitch1 As DevExpress.XtraEditors.Repository.RepositoryItemToggleSwitch
    Friend WithEvents colTasaIVA As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrecioListaBase As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colMontoMaximoRequisiciones As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumSucCEDIS As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDiferenciaHoras As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemCheckedComboBoxEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents colSAT_IDColonia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSAT_IDLocalidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSAT_IDMunicipio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand13 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand14 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colSAT_IDEstado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand8 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand9 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand10 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand11 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand12 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
End Class
End Namespace
