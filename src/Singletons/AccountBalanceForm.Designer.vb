Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AccountBalanceForm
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
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.SYSAVIA = New ElraDor.TELLAZA()
        Me.ACTIVOBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.colSubcuenta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEjer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreCuenta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNivel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumSuc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDeudora = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PASIVOBinding = New System.Windows.Forms.BindingSource(Me.components)
        Me.colSubcuenta1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEjer1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreCuenta1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrupo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDeudora1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Reportes_Contabilidad_DS = New ElraDor.Reportes_Contabilidad_DS()
        Me.EstadoVariacionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colSubcuenta2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreCuenta2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldoInicial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMovimiento2013 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldo2013 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMovimiento2014 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldo2014 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.EstadoCambiosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.colDeudora2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubcuenta3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEjer2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreCuenta3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrupo2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNivel1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldo12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSaldoInicialdeSubcuenta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCLASE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClasificacion1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiferencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTIPO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.NotasEEFFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDNotaEEFF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPeriodo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubcuenta4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNota = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategoria1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.CUENTAS2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.SuspendLayout()
        '
        'SYSAVIA
        '
        Me.SYSAVIA.DataSetName = "TELLAZA"
        Me.SYSAVIA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Reportes_Contabilidad_DS
        '
        Me.Reportes_Contabilidad_DS.DataSetName = "Reportes_Contabilidad_DS"
        Me.Reportes_Contabilidad_DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EstadoVariacionesBindingSource
        '
        Me.EstadoVariacionesBindingSource.DataMember = "EstadoVariaciones"
        Me.EstadoVariacionesBindingSource.DataSource = Me.Reportes_Contabilidad_DS
        '
        'EstadoCambiosBindingSource
        '
        Me.EstadoCambiosBindingSource.DataMember = "EstadoCambios"
        Me.EstadoCambiosBindingSource.DataSource = Me.Reportes_Contabilidad_DS
        '
        'CUENTAS2BindingSource
        '
        Me.CUENTAS2BindingSource.DataMember = "CUENTAS2"
        Me.CUENTAS2BindingSource.DataSource = Me.SYSAVIA
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemComboBox1
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Caption = "BarEditItem2"
        Me.BarEditItem2.Edit = Me.RepositoryItemComboBox2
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
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "BarButtonItem13"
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
        'BarButtonItem17
        '
        Me.BarButtonItem17.Caption = "BarButtonItem17"
        '
        'BarButtonItem18
        '
        Me.BarButtonItem18.Caption = "BarButtonItem18"
        '
        'BarButtonItem19
        '
        Me.BarButtonItem19.Caption = "BarButtonItem19"
        '
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = "BarButtonItem20"
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Caption = "BarButtonItem21"
        '
        'BarButtonItem22
        '
        Me.BarButtonItem22.Caption = "BarButtonItem22"
        '
        'BarButtonItem23
        '
        Me.BarButtonItem23.Caption = "BarButtonItem23"
        '
        'BarButtonItem24
        '
        Me.BarButtonItem24.Caption = "BarButtonItem24"
        '
        'BarButtonItem25
        '
        Me.BarButtonItem25.Caption = "BarButtonItem25"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarEditItem1, Me.BarEditItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem23, Me.BarButtonItem24, Me.BarButtonItem25})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2, Me.RibbonPage3})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox1, Me.RepositoryItemComboBox2, Me.RepositoryItemDateEdit1, Me.RepositoryItemDateEdit2, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemMemoEdit1})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3, Me.RibbonPageGroup4})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup6, Me.RibbonPageGroup5})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup7, Me.RibbonPageGroup8, Me.RibbonPageGroup9})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "RibbonPage3"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarEditItem1, Me.BarEditItem2})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6})
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10})
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "RibbonPageGroup6"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15})
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19})
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "RibbonPageGroup7"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22})
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "RibbonPageGroup8"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem23, Me.BarButtonItem24, Me.BarButtonItem25})
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "RibbonPageGroup9"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.EstadoVariacionesBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.EstadoCambiosBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl2.Name = "GridControl2"
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.CUENTAS2BindingSource
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        Me.GridControl3.Name = "GridControl3"
        '
        'GridControl4
        '
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        Me.GridControl4.Name = "GridControl4"
        '
        'GridControl5
        '
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.MainView = Me.GridView5
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        Me.GridControl5.Name = "GridControl5"
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSubcuenta, Me.colEjer, Me.colNombreCuenta, Me.colGrupo, Me.colReg, Me.colNivel, Me.colNumSuc, Me.colDeudora, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.colSubcuenta1, Me.colEjer1, Me.colNombreCuenta1, Me.colGrupo1, Me.colDeudora1, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.colSubcuenta.FieldName = "Subcuenta"
        Me.colSubcuenta.VisibleIndex = 0
        Me.colEjer.FieldName = "Ejer"
        Me.colEjer.VisibleIndex = 1
        Me.colNombreCuenta.FieldName = "NombreCuenta"
        Me.colNombreCuenta.VisibleIndex = 2
        Me.colGrupo.FieldName = "Grupo"
        Me.colGrupo.VisibleIndex = 3
        Me.colReg.FieldName = "Reg"
        Me.colReg.VisibleIndex = 4
        Me.colNivel.FieldName = "Nivel"
        Me.colNivel.VisibleIndex = 5
        Me.colNumSuc.FieldName = "NumSuc"
        Me.colNumSuc.VisibleIndex = 6
        Me.colDeudora.FieldName = "Deudora"
        Me.colDeudora.VisibleIndex = 7
        Me.colSubcuenta1.FieldName = "Subcuenta1"
        Me.colSubcuenta1.VisibleIndex = 11
        Me.colEjer1.FieldName = "Ejer1"
        Me.colEjer1.VisibleIndex = 12
        Me.colNombreCuenta1.FieldName = "NombreCuenta1"
        Me.colNombreCuenta1.VisibleIndex = 13
        Me.colGrupo1.FieldName = "Grupo1"
        Me.colGrupo1.VisibleIndex = 14
        Me.colDeudora1.FieldName = "Deudora1"
        Me.colDeudora1.VisibleIndex = 15
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSubcuenta2, Me.colNombreCuenta2, Me.colSaldoInicial, Me.colMovimiento2013, Me.colSaldo2013, Me.colMovimiento2014, Me.colSaldo2014})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.colSubcuenta2.FieldName = "Subcuenta2"
        Me.colSubcuenta2.VisibleIndex = 0
        Me.colNombreCuenta2.FieldName = "NombreCuenta2"
        Me.colNombreCuenta2.VisibleIndex = 1
        Me.colSaldoInicial.FieldName = "SaldoInicial"
        Me.colSaldoInicial.VisibleIndex = 2
        Me.colMovimiento2013.FieldName = "Movimiento2013"
        Me.colMovimiento2013.VisibleIndex = 3
        Me.colSaldo2013.FieldName = "Saldo2013"
        Me.colSaldo2013.VisibleIndex = 4
        Me.colMovimiento2014.FieldName = "Movimiento2014"
        Me.colMovimiento2014.VisibleIndex = 5
        Me.colSaldo2014.FieldName = "Saldo2014"
        Me.colSaldo2014.VisibleIndex = 6
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDeudora2, Me.colSubcuenta3, Me.colEjer2, Me.colNombreCuenta3, Me.colGrupo2, Me.colNivel1, Me.colSaldo12, Me.colSaldoInicialdeSubcuenta, Me.colCLASE, Me.colClasificacion1, Me.colDiferencia, Me.colTIPO})
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridView4.Name = "GridView4"
        Me.colDeudora2.FieldName = "Deudora2"
        Me.colDeudora2.VisibleIndex = 0
        Me.colSubcuenta3.FieldName = "Subcuenta3"
        Me.colSubcuenta3.VisibleIndex = 1
        Me.colEjer2.FieldName = "Ejer2"
        Me.colEjer2.VisibleIndex = 2
        Me.colNombreCuenta3.FieldName = "NombreCuenta3"
        Me.colNombreCuenta3.VisibleIndex = 3
        Me.colGrupo2.FieldName = "Grupo2"
        Me.colGrupo2.VisibleIndex = 4
        Me.colNivel1.FieldName = "Nivel1"
        Me.colNivel1.VisibleIndex = 5
        Me.colSaldo12.FieldName = "Saldo12"
        Me.colSaldo12.VisibleIndex = 6
        Me.colSaldoInicialdeSubcuenta.FieldName = "SaldoInicialdeSubcuenta"
        Me.colSaldoInicialdeSubcuenta.VisibleIndex = 7
        Me.colCLASE.FieldName = "CLASE"
        Me.colCLASE.VisibleIndex = 8
        Me.colClasificacion1.FieldName = "Clasificacion1"
        Me.colClasificacion1.VisibleIndex = 9
        Me.colDiferencia.FieldName = "Diferencia"
        Me.colDiferencia.VisibleIndex = 10
        Me.colTIPO.FieldName = "TIPO"
        Me.colTIPO.VisibleIndex = 11
        '
        'GridView5
        '
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDNotaEEFF, Me.colPeriodo, Me.colSubcuenta4, Me.colNota, Me.colCategoria1, Me.colCreatedBy, Me.colCreatedTime, Me.colNValor1, Me.colNValor2, Me.colValor1, Me.colValor2})
        Me.GridView5.GridControl = Me.GridControl5
        Me.GridView5.Name = "GridView5"
        Me.colIDNotaEEFF.FieldName = "IDNotaEEFF"
        Me.colIDNotaEEFF.VisibleIndex = 0
        Me.colPeriodo.FieldName = "Periodo"
        Me.colPeriodo.VisibleIndex = 1
        Me.colSubcuenta4.FieldName = "Subcuenta4"
        Me.colSubcuenta4.VisibleIndex = 2
        Me.colNota.FieldName = "Nota"
        Me.colNota.VisibleIndex = 3
        Me.colCategoria1.FieldName = "Categoria1"
        Me.colCategoria1.VisibleIndex = 4
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.VisibleIndex = 5
        Me.colCreatedTime.FieldName = "CreatedTime"
        Me.colCreatedTime.VisibleIndex = 6
        Me.colNValor1.FieldName = "NValor1"
        Me.colNValor1.VisibleIndex = 7
        Me.colNValor2.FieldName = "NValor2"
        Me.colNValor2.VisibleIndex = 8
        Me.colValor1.FieldName = "Valor1"
        Me.colValor1.VisibleIndex = 9
        Me.colValor2.FieldName = "Valor2"
        Me.colValor2.VisibleIndex = 10
        '
        'ClientPanel
        '
        Me.ClientPanel.Controls.Add(Me.SplitContainerControl1)
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientPanel.Name = "ClientPanel"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl2)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.XtraTabControl1)
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage1)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage2)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage3)
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Name = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Text = "XtraTabPage1"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridControl3)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Text = "XtraTabPage2"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GridControl4)
        Me.XtraTabPage3.Controls.Add(Me.SplitContainerControl2)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Text = "XtraTabPage3"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.GridControl5)
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitContainerControl2.Height = 200
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'AccountBalanceForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "AccountBalanceForm"
        Me.Text = "AccountBalanceForm"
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
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents SYSAVIA As ElraDor.TELLAZA
    Friend WithEvents ACTIVOBinding As System.Windows.Forms.BindingSource
    Friend WithEvents colSubcuenta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEjer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreCuenta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNivel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumSuc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDeudora As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PASIVOBinding As System.Windows.Forms.BindingSource
    Friend WithEvents colSubcuenta1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEjer1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreCuenta1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGrupo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDeudora1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Reportes_Contabilidad_DS As ElraDor.Reportes_Contabilidad_DS
    Friend WithEvents EstadoVariacionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colSubcuenta2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreCuenta2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldoInicial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMovimiento2013 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo2013 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMovimiento2014 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo2014 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents EstadoCambiosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colDeudora2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubcuenta3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEjer2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreCuenta3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGrupo2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNivel1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldoInicialdeSubcuenta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCLASE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClasificacion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDiferencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTIPO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents NotasEEFFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDNotaEEFF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPeriodo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubcuenta4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNota As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCategoria1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents CUENTAS2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
