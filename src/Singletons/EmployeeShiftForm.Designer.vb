Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmployeeShiftForm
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.RH_DS = New ElraDor.HumanResourcesDataSet()
        Me.RRHHEmpleadosTurnosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colIDEmpleadoTurno = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDEmpleado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDTurno = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAPartirDe = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.colLunesEntrada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.colLunesSalida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMartesEntrada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMartesSalida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMiercolesEntrada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMiercolesSalida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colJuevesEntrada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colJuevesSalida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colViernesEntrada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colViernesSalida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSabadoEntrada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSabadoSalida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDomingoEntrada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDomingoSalida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLunesEntrada1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLunesSalida1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMartesEntrada1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMartesSalida1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMiercolesEntrada1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMiercolesSalida1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colJuevesEntrada1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colJuevesSalida1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colViernesEntrada1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colViernesSalida1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSabadoEntrada1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSabadoSalida1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDomingoEntrada1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDomingoSalida1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLunesEntrada2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLunesSalida2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMartesEntrada2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMartesSalida2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMiercolesEntrada2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMiercolesSalida2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colJuevesEntrada2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colJuevesSalida2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colViernesEntrada2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colViernesSalida2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSabadoEntrada2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSabadoSalida2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDomingoEntrada2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDomingoSalida2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RRHHTurnosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.SYSAVIA_RRHH = New ElraDor.EmployeesDataSet()
        Me.RRHHEMPLEADOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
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
        'RRHHEmpleadosTurnosBindingSource
        '
        Me.RRHHEmpleadosTurnosBindingSource.DataMember = "RRHH_Empleados_Turnos"
        Me.RRHHEmpleadosTurnosBindingSource.DataSource = Me.RH_DS
        '
        'RRHHTurnosBindingSource
        '
        Me.RRHHTurnosBindingSource.DataMember = "RRHH_Turnos"
        Me.RRHHTurnosBindingSource.DataSource = Me.RH_DS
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
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEdit1, Me.RepositoryItemDateEdit2, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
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
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.RRHHEmpleadosTurnosBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colIDEmpleadoTurno, Me.colIDEmpleado, Me.colIDTurno, Me.colAPartirDe, Me.colLunesEntrada, Me.colLunesSalida, Me.colMartesEntrada, Me.colMartesSalida, Me.colMiercolesEntrada, Me.colMiercolesSalida, Me.colJuevesEntrada, Me.colJuevesSalida, Me.colViernesEntrada, Me.colViernesSalida, Me.colSabadoEntrada, Me.colSabadoSalida, Me.colDomingoEntrada, Me.colDomingoSalida, Me.colLunesEntrada1, Me.colLunesSalida1, Me.colMartesEntrada1, Me.colMartesSalida1, Me.colMiercolesEntrada1, Me.colMiercolesSalida1, Me.colJuevesEntrada1, Me.colJuevesSalida1, Me.colViernesEntrada1, Me.colViernesSalida1, Me.colSabadoEntrada1, Me.colSabadoSalida1, Me.colDomingoEntrada1, Me.colDomingoSalida1, Me.colLunesEntrada2, Me.colLunesSalida2, Me.colMartesEntrada2, Me.colMartesSalida2, Me.colMiercolesEntrada2, Me.colMiercolesSalida2, Me.colJuevesEntrada2, Me.colJuevesSalida2, Me.colViernesEntrada2, Me.colViernesSalida2, Me.colSabadoEntrada2, Me.colSabadoSalida2, Me.colDomingoEntrada2, Me.colDomingoSalida2, Me.BandedGridColumn1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colIDEmpleadoTurno.FieldName = "IDEmpleadoTurno"
        Me.colIDEmpleadoTurno.VisibleIndex = 0
        Me.colIDEmpleado.FieldName = "IDEmpleado"
        Me.colIDEmpleado.VisibleIndex = 1
        Me.colIDTurno.FieldName = "IDTurno"
        Me.colIDTurno.VisibleIndex = 2
        Me.colAPartirDe.FieldName = "APartirDe"
        Me.colAPartirDe.VisibleIndex = 3
        Me.colLunesEntrada.FieldName = "LunesEntrada"
        Me.colLunesEntrada.VisibleIndex = 4
        Me.colLunesSalida.FieldName = "LunesSalida"
        Me.colLunesSalida.VisibleIndex = 5
        Me.colMartesEntrada.FieldName = "MartesEntrada"
        Me.colMartesEntrada.VisibleIndex = 6
        Me.colMartesSalida.FieldName = "MartesSalida"
        Me.colMartesSalida.VisibleIndex = 7
        Me.colMiercolesEntrada.FieldName = "MiercolesEntrada"
        Me.colMiercolesEntrada.VisibleIndex = 8
        Me.colMiercolesSalida.FieldName = "MiercolesSalida"
        Me.colMiercolesSalida.VisibleIndex = 9
        Me.colJuevesEntrada.FieldName = "JuevesEntrada"
        Me.colJuevesEntrada.VisibleIndex = 10
        Me.colJuevesSalida.FieldName = "JuevesSalida"
        Me.colJuevesSalida.VisibleIndex = 11
        Me.colViernesEntrada.FieldName = "ViernesEntrada"
        Me.colViernesEntrada.VisibleIndex = 12
        Me.colViernesSalida.FieldName = "ViernesSalida"
        Me.colViernesSalida.VisibleIndex = 13
        Me.colSabadoEntrada.FieldName = "SabadoEntrada"
        Me.colSabadoEntrada.VisibleIndex = 14
        Me.colSabadoSalida.FieldName = "SabadoSalida"
        Me.colSabadoSalida.VisibleIndex = 15
        Me.colDomingoEntrada.FieldName = "DomingoEntrada"
        Me.colDomingoEntrada.VisibleIndex = 16
        Me.colDomingoSalida.FieldName = "DomingoSalida"
        Me.colDomingoSalida.VisibleIndex = 17
        Me.colLunesEntrada1.FieldName = "LunesEntrada1"
        Me.colLunesEntrada1.VisibleIndex = 18
        Me.colLunesSalida1.FieldName = "LunesSalida1"
        Me.colLunesSalida1.VisibleIndex = 19
        Me.colMartesEntrada1.FieldName = "MartesEntrada1"
        Me.colMartesEntrada1.VisibleIndex = 20
        Me.colMartesSalida1.FieldName = "MartesSalida1"
        Me.colMartesSalida1.VisibleIndex = 21
        Me.colMiercolesEntrada1.FieldName = "MiercolesEntrada1"
        Me.colMiercolesEntrada1.VisibleIndex = 22
        Me.colMiercolesSalida1.FieldName = "MiercolesSalida1"
        Me.colMiercolesSalida1.VisibleIndex = 23
        Me.colJuevesEntrada1.FieldName = "JuevesEntrada1"
        Me.colJuevesEntrada1.VisibleIndex = 24
        Me.colJuevesSalida1.FieldName = "JuevesSalida1"
        Me.colJuevesSalida1.VisibleIndex = 25
        Me.colViernesEntrada1.FieldName = "ViernesEntrada1"
        Me.colViernesEntrada1.VisibleIndex = 26
        Me.colViernesSalida1.FieldName = "ViernesSalida1"
        Me.colViernesSalida1.VisibleIndex = 27
        Me.colSabadoEntrada1.FieldName = "SabadoEntrada1"
        Me.colSabadoEntrada1.VisibleIndex = 28
        Me.colSabadoSalida1.FieldName = "SabadoSalida1"
        Me.colSabadoSalida1.VisibleIndex = 29
        Me.colDomingoEntrada1.FieldName = "DomingoEntrada1"
        Me.colDomingoEntrada1.VisibleIndex = 30
        Me.colDomingoSalida1.FieldName = "DomingoSalida1"
        Me.colDomingoSalida1.VisibleIndex = 31
        Me.colLunesEntrada2.FieldName = "LunesEntrada2"
        Me.colLunesEntrada2.VisibleIndex = 32
        Me.colLunesSalida2.FieldName = "LunesSalida2"
        Me.colLunesSalida2.VisibleIndex = 33
        Me.colMartesEntrada2.FieldName = "MartesEntrada2"
        Me.colMartesEntrada2.VisibleIndex = 34
        Me.colMartesSalida2.FieldName = "MartesSalida2"
        Me.colMartesSalida2.VisibleIndex = 35
        Me.colMiercolesEntrada2.FieldName = "MiercolesEntrada2"
        Me.colMiercolesEntrada2.VisibleIndex = 36
        Me.colMiercolesSalida2.FieldName = "MiercolesSalida2"
        Me.colMiercolesSalida2.VisibleIndex = 37
        Me.colJuevesEntrada2.FieldName = "JuevesEntrada2"
        Me.colJuevesEntrada2.VisibleIndex = 38
        Me.colJuevesSalida2.FieldName = "JuevesSalida2"
        Me.colJuevesSalida2.VisibleIndex = 39
        Me.colViernesEntrada2.FieldName = "ViernesEntrada2"
        Me.colViernesEntrada2.VisibleIndex = 40
        Me.colViernesSalida2.FieldName = "ViernesSalida2"
        Me.colViernesSalida2.VisibleIndex = 41
        Me.colSabadoEntrada2.FieldName = "SabadoEntrada2"
        Me.colSabadoEntrada2.VisibleIndex = 42
        Me.colSabadoSalida2.FieldName = "SabadoSalida2"
        Me.colSabadoSalida2.VisibleIndex = 43
        Me.colDomingoEntrada2.FieldName = "DomingoEntrada2"
        Me.colDomingoEntrada2.VisibleIndex = 44
        Me.colDomingoSalida2.FieldName = "DomingoSalida2"
        Me.colDomingoSalida2.VisibleIndex = 45
        '
        'EmployeeShiftForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "EmployeeShiftForm"
        Me.Text = "EmployeeShiftForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents RH_DS As ElraDor.HumanResourcesDataSet
    Friend WithEvents RRHHEmpleadosTurnosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colIDEmpleadoTurno As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDEmpleado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDTurno As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAPartirDe As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents colLunesEntrada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents colLunesSalida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMartesEntrada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMartesSalida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMiercolesEntrada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMiercolesSalida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colJuevesEntrada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colJuevesSalida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colViernesEntrada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colViernesSalida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSabadoEntrada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSabadoSalida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDomingoEntrada As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDomingoSalida As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLunesEntrada1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLunesSalida1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMartesEntrada1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMartesSalida1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMiercolesEntrada1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMiercolesSalida1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colJuevesEntrada1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colJuevesSalida1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colViernesEntrada1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colViernesSalida1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSabadoEntrada1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSabadoSalida1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDomingoEntrada1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDomingoSalida1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLunesEntrada2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLunesSalida2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMartesEntrada2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMartesSalida2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMiercolesEntrada2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMiercolesSalida2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colJuevesEntrada2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colJuevesSalida2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colViernesEntrada2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colViernesSalida2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSabadoEntrada2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSabadoSalida2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDomingoEntrada2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDomingoSalida2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RRHHTurnosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents SYSAVIA_RRHH As ElraDor.EmployeesDataSet
    Friend WithEvents RRHHEMPLEADOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
