Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class AttendanceIncidencesForm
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
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DesdeEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.HastaEdit = New DevExpress.XtraBars.BarEditItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RH_DS = New ElraDor.HumanResourcesDataSet()
        Me.RRHHEmpleadosIncidenciasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RRHHIncidenciasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.SYSAVIA_RRHH = New ElraDor.EmployeesDataSet()
        Me.RRHHEMPLEADOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.SYSAVIA_RRHH1 = New ElraDor.EmployeesDataSet()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.colDiaNombre = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumeroChecador = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreEmpleado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEntrada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSalida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDTurno = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTurnoEntrada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTurnoSalida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHoras = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIsFalta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIsRetardoEntrada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIsSalidaAnticipada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIsSalidaPosterior = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreIncidencia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarStaticItem3 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.colEntradaComida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSalidaComida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colUltimaSucursal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.Criterios = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.Incidencias = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.COLNumSucEntrada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumSucSalida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.gridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIDEmpleado_Incidencia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDEmpleado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIDIncidencia = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colValor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colUnidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colObservaciones = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colU_ID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colDesde = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHasta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand10 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colAutorizadoPor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAutorizadoFecha = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colObservacionesInternas = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colPeriodoNominaDesde = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPeriodoNominaHasta = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand9 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colCreatedBy = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCreatedTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.SuspendLayout()
        '
        'RH_DS
        '
        Me.RH_DS.DataSetName = "HumanResourcesDataSet"
        Me.RH_DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SYSAVIA_RRHH
        '
        Me.SYSAVIA_RRHH.DataSetName = "EmployeesDataSet"
        Me.SYSAVIA_RRHH.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SYSAVIA_RRHH1
        '
        Me.SYSAVIA_RRHH1.DataSetName = "EmployeesDataSet"
        Me.SYSAVIA_RRHH1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RRHHEmpleadosIncidenciasBindingSource
        '
        Me.RRHHEmpleadosIncidenciasBindingSource.DataMember = "RRHH_Empleados_Incidencias"
        Me.RRHHEmpleadosIncidenciasBindingSource.DataSource = Me.RH_DS
        '
        'RRHHIncidenciasBindingSource
        '
        Me.RRHHIncidenciasBindingSource.DataMember = "RRHH_Incidencias"
        Me.RRHHIncidenciasBindingSource.DataSource = Me.RH_DS
        '
        'RRHHEMPLEADOSBindingSource
        '
        Me.RRHHEMPLEADOSBindingSource.DataMember = "RRHH_EMPLEADOS"
        Me.RRHHEMPLEADOSBindingSource.DataSource = Me.SYSAVIA_RRHH
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        '
        'DesdeEdit
        '
        Me.DesdeEdit.Caption = "DesdeEdit"
        Me.DesdeEdit.Edit = Me.RepositoryItemDateEdit1
        '
        'HastaEdit
        '
        Me.HastaEdit.Caption = "HastaEdit"
        Me.HastaEdit.Edit = Me.RepositoryItemDateEdit2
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
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "BarStaticItem1"
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.Caption = "BarStaticItem2"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        '
        'BarStaticItem3
        '
        Me.BarStaticItem3.Caption = "BarStaticItem3"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "BarButtonItem14"
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = "BarButtonItem15"
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "BarButtonItem16"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.DesdeEdit, Me.HastaEdit, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarStaticItem1, Me.BarStaticItem2, Me.BarButtonItem13, Me.BarStaticItem3, Me.BarButtonItem12, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEdit1, Me.RepositoryItemDateEdit2, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3, Me.RibbonPageGroup4})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.DesdeEdit, Me.HastaEdit})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5})
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem6, Me.BarButtonItem7})
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem13, Me.BarStaticItem3, Me.BarButtonItem12, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16})
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.AddRange(New System.Windows.Forms.Control() {Me.barDockControlTop, Me.barDockControlBottom, Me.barDockControlLeft, Me.barDockControlRight, Me.StandaloneBarDockControl1})
        Me.BarManager1.Form = Me
        '
        'Bar1
        '
        Me.Bar1.BarName = "Bar1"
        Me.Bar1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarStaticItem1, Me.BarStaticItem2})
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar1.Text = "Bar1"
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.RRHHEmpleadosIncidenciasBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.BandedGridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.RRHHIncidenciasBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView1
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl2.Name = "GridControl2"
        '
        'BandedGridView1
        '
        Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colDiaNombre, Me.BandedGridColumn1, Me.colNumeroChecador, Me.colNombreEmpleado, Me.colEntrada, Me.colSalida, Me.colIDTurno, Me.colTurnoEntrada, Me.colTurnoSalida, Me.colHoras, Me.colIsFalta, Me.colIsRetardoEntrada, Me.colIsSalidaAnticipada, Me.colIsSalidaPosterior, Me.BandedGridColumn2, Me.colNombreIncidencia, Me.BandedGridColumn3, Me.colDia, Me.BandedGridColumn4, Me.BandedGridColumn5, Me.BandedGridColumn6, Me.colEntradaComida, Me.colSalidaComida, Me.colUltimaSucursal, Me.COLNumSucEntrada, Me.colNumSucSalida})
        Me.BandedGridView1.GridControl = Me.GridControl1
        Me.BandedGridView1.Name = "BandedGridView1"
        Me.colDiaNombre.FieldName = "DiaNombre"
        Me.colDiaNombre.VisibleIndex = 0
        Me.colNumeroChecador.FieldName = "NumeroChecador"
        Me.colNumeroChecador.VisibleIndex = 2
        Me.colNombreEmpleado.FieldName = "NombreEmpleado"
        Me.colNombreEmpleado.VisibleIndex = 3
        Me.colEntrada.FieldName = "Entrada"
        Me.colEntrada.VisibleIndex = 4
        Me.colSalida.FieldName = "Salida"
        Me.colSalida.VisibleIndex = 5
        Me.colIDTurno.FieldName = "IDTurno"
        Me.colIDTurno.VisibleIndex = 6
        Me.colTurnoEntrada.FieldName = "TurnoEntrada"
        Me.colTurnoEntrada.VisibleIndex = 7
        Me.colTurnoSalida.FieldName = "TurnoSalida"
        Me.colTurnoSalida.VisibleIndex = 8
        Me.colHoras.FieldName = "Horas"
        Me.colHoras.VisibleIndex = 9
        Me.colIsFalta.FieldName = "IsFalta"
        Me.colIsFalta.VisibleIndex = 10
        Me.colIsRetardoEntrada.FieldName = "IsRetardoEntrada"
        Me.colIsRetardoEntrada.VisibleIndex = 11
        Me.colIsSalidaAnticipada.FieldName = "IsSalidaAnticipada"
        Me.colIsSalidaAnticipada.VisibleIndex = 12
        Me.colIsSalidaPosterior.FieldName = "IsSalidaPosterior"
        Me.colIsSalidaPosterior.VisibleIndex = 13
        Me.colNombreIncidencia.FieldName = "NombreIncidencia"
        Me.colNombreIncidencia.VisibleIndex = 15
        Me.colDia.FieldName = "Dia"
        Me.colDia.VisibleIndex = 17
        Me.colEntradaComida.FieldName = "EntradaComida"
        Me.colEntradaComida.VisibleIndex = 21
        Me.colSalidaComida.FieldName = "SalidaComida"
        Me.colSalidaComida.VisibleIndex = 22
        Me.colUltimaSucursal.FieldName = "UltimaSucursal"
        Me.colUltimaSucursal.VisibleIndex = 23
        Me.colNumSucSalida.FieldName = "NumSucSalida"
        Me.colNumSucSalida.VisibleIndex = 25
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colIDEmpleado_Incidencia, Me.GridColumn1, Me.colIDEmpleado, Me.colIDIncidencia, Me.colFecha, Me.colValor, Me.colUnidad, Me.colObservaciones, Me.colU_ID, Me.colDesde, Me.colHasta, Me.colAutorizadoPor, Me.colAutorizadoFecha, Me.colObservacionesInternas, Me.colPeriodoNominaDesde, Me.colPeriodoNominaHasta, Me.colCreatedBy, Me.colCreatedTime})
        Me.GridView1.GridControl = Me.GridControl2
        Me.GridView1.Name = "GridView1"
        Me.colIDEmpleado_Incidencia.FieldName = "IDEmpleado_Incidencia"
        Me.colIDEmpleado_Incidencia.VisibleIndex = 0
        Me.colIDEmpleado.FieldName = "IDEmpleado"
        Me.colIDEmpleado.VisibleIndex = 2
        Me.colIDIncidencia.FieldName = "IDIncidencia"
        Me.colIDIncidencia.VisibleIndex = 3
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.VisibleIndex = 4
        Me.colValor.FieldName = "Valor"
        Me.colValor.VisibleIndex = 5
        Me.colUnidad.FieldName = "Unidad"
        Me.colUnidad.VisibleIndex = 6
        Me.colObservaciones.FieldName = "Observaciones"
        Me.colObservaciones.VisibleIndex = 7
        Me.colU_ID.FieldName = "U_ID"
        Me.colU_ID.VisibleIndex = 8
        Me.colDesde.FieldName = "Desde"
        Me.colDesde.VisibleIndex = 9
        Me.colHasta.FieldName = "Hasta"
        Me.colHasta.VisibleIndex = 10
        Me.colAutorizadoPor.FieldName = "AutorizadoPor"
        Me.colAutorizadoPor.VisibleIndex = 11
        Me.colAutorizadoFecha.FieldName = "AutorizadoFecha"
        Me.colAutorizadoFecha.VisibleIndex = 12
        Me.colObservacionesInternas.FieldName = "ObservacionesInternas"
        Me.colObservacionesInternas.VisibleIndex = 13
        Me.colPeriodoNominaDesde.FieldName = "PeriodoNominaDesde"
        Me.colPeriodoNominaDesde.VisibleIndex = 14
        Me.colPeriodoNominaHasta.FieldName = "PeriodoNominaHasta"
        Me.colPeriodoNominaHasta.VisibleIndex = 15
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.VisibleIndex = 16
        Me.colCreatedTime.FieldName = "CreatedTime"
        Me.colCreatedTime.VisibleIndex = 17
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel1.Width = 300
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Text = "DockPanel1"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.GridControl2)
        Me.DockPanel1_Container.Controls.Add(Me.StandaloneBarDockControl1)
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        '
        'AttendanceIncidencesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "AttendanceIncidencesForm"
        Me.Text = "AttendanceIncidencesForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DesdeEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents HastaEdit As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RH_DS As ElraDor.HumanResourcesDataSet
    Friend WithEvents RRHHEmpleadosIncidenciasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RRHHIncidenciasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents SYSAVIA_RRHH As ElraDor.EmployeesDataSet
    Friend WithEvents RRHHEMPLEADOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SYSAVIA_RRHH1 As ElraDor.EmployeesDataSet
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents colDiaNombre As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumeroChecador As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreEmpleado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEntrada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSalida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDTurno As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTurnoEntrada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTurnoSalida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colHoras As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIsFalta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIsRetardoEntrada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIsSalidaAnticipada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIsSalidaPosterior As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreIncidencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BandedGridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarStaticItem3 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BandedGridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colEntradaComida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSalidaComida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colUltimaSucursal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents Criterios As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents Incidencias As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents COLNumSucEntrada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumSucSalida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents gridBand8 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDEmpleado_Incidencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDEmpleado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDIncidencia As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colValor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colUnidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colObservaciones As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colU_ID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colDesde As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colHasta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand10 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colAutorizadoPor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAutorizadoFecha As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colObservacionesInternas As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colPeriodoNominaDesde As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPeriodoNominaHasta As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand9 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreatedTime As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
End Class
End Namespace
