Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainAdminForm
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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New RibbonControl()
        Me.RibbonPage1 = New RibbonPage()
        Me.RibbonPageGroup1 = New RibbonPageGroup()
        Me.RibbonStatusBar = New RibbonStatusBar()
        Me.GridControl1 = New GridControl()
        Me.GridView1 = New GridView()
        Me.SYSAVIA = New ElraDor.SYSAVIA_Administracion()
        Me.ConsultasPersonalizadasBindingSource = New BindingSource()
        Me.colQueryID = New GridColumn()
        Me.colQueryText = New GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colDataTableName = New GridColumn()
        Me.colFriendlyName = New GridColumn()
        Me.colBindingFilter = New GridColumn()
        Me.colTipoCatalogo = New GridColumn()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.BarButtonItem1 = New BarButtonItem()
        Me.BarStaticItem1 = New BarStaticItem()
        Me.colIDColumn = New GridColumn()
        Me.colSubQueryID = New GridColumn()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.BarButtonItem2 = New BarButtonItem()
        Me.RibbonPage2 = New RibbonPage()
        Me.RibbonPageGroup2 = New RibbonPageGroup()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.TriggersBindingSource = New BindingSource()
        Me.coltrigger_name = New GridColumn()
        Me.coltrigger_owner = New GridColumn()
        Me.coltable_schema = New GridColumn()
        Me.coltable_name = New GridColumn()
        Me.colisupdate = New GridColumn()
        Me.colisdelete = New GridColumn()
        Me.colisinsert = New GridColumn()
        Me.colisafter = New GridColumn()
        Me.colisinsteadof = New GridColumn()
        Me.coldisabled = New GridColumn()
        Me.BarButtonItem3 = New BarButtonItem()
        Me.BarButtonItem4 = New BarButtonItem()
        Me.RibbonPageGroup3 = New RibbonPageGroup()
        Me.SplitContainerControl2 = New SplitContainerControl()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.DateEdit2 = New DateEdit()
        Me.DateEdit1 = New DateEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TextEdit1 = New TextEdit()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TextEdit2 = New TextEdit()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TextEdit3 = New TextEdit()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TextEdit4 = New TextEdit()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem5 = New BarButtonItem()
        Me.ImageList1 = New ImageList()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.Administracion = New ElraDor.Administracion()
        Me.SystemMenuBindingSource = New BindingSource()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.AdvBandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colIDMenu = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colArea = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colSeccion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemComboBox3 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colNombreMenu = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDescripcion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumeroDocumento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAskFechas = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAskFecha = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAskCatalogoProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAskCatalogos1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAskInputBox = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAskSucursal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colInputBoxStr = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCatalogos1_Tipo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCatalogos1_BindingFilter = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCatalogos1_FriendlyName = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCatalogoProducto_Tipo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCatalogoProducto_BindingFilter = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCatalogoProducto_FriendlyName = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLayoutVersion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLayoutXML = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLayoutFileName = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemComboBox4 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colReportVersio = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReportFile = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReportFileName = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemComboBox5 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colExecutedBy = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colExecutedConcepto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colExecutedDate = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colExecutedResultado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDSistema = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colVBCode = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSQLWhere = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colGrupo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDIcon = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAskCliente = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAskArea = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAskProveedor = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.FastColoredTextBox1 = New FastColoredTextBoxNS.FastColoredTextBox()
        Me.FastColoredTextBox2 = New FastColoredTextBoxNS.FastColoredTextBox()
        Me.BarButtonItem14 = New BarButtonItem()
        Me.RibbonPageGroup6 = New RibbonPageGroup()
        Me.Status = New BarStaticItem()
        Me.SeleccionLbl = New BarStaticItem()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel4 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel4_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.FastColoredTextBox3 = New FastColoredTextBoxNS.FastColoredTextBox()
        Me.hideContainerBottom = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.BarButtonItem15 = New BarButtonItem()
        Me.RibbonPageGroup7 = New RibbonPageGroup()
        Me.SuspendLayout()
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "BarStaticItem1"
        Me.BarStaticItem1.Name = "BarStaticItem1"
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
        'BarButtonItem17
        '
        Me.BarButtonItem17.Caption = "BarButtonItem17"
        Me.BarButtonItem17.Name = "BarButtonItem17"
        '
        'BarButtonItem18
        '
        Me.BarButtonItem18.Caption = "BarButtonItem18"
        Me.BarButtonItem18.Name = "BarButtonItem18"
        '
        'BarButtonItem19
        '
        Me.BarButtonItem19.Caption = "BarButtonItem19"
        Me.BarButtonItem19.Name = "BarButtonItem19"
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "BarButtonItem14"
        Me.BarButtonItem14.Name = "BarButtonItem14"
        '
        'Status
        '
        Me.Status.Caption = "Status"
        Me.Status.Name = "Status"
        '
        'SeleccionLbl
        '
        Me.SeleccionLbl.Caption = "SeleccionLbl"
        Me.SeleccionLbl.Name = "SeleccionLbl"
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = "BarButtonItem15"
        Me.BarButtonItem15.Name = "BarButtonItem15"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarStaticItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem14, Me.Status, Me.SeleccionLbl, Me.BarButtonItem15})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.Add(Me.RibbonPage3)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.Add(Me.RibbonPageGroup4)
        Me.RibbonPage3.Groups.Add(Me.RibbonPageGroup5)
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "RibbonPage3"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarStaticItem1)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem11)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem12)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem13)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem17)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem18)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem19)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem14)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.Status)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.SeleccionLbl)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem15)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'SYSAVIA
        '
        Me.SYSAVIA.DataSetName = "SYSAVIA_Administracion"
        '
        'Administracion
        '
        Me.Administracion.DataSetName = "Administracion"
        '
        'ConsultasPersonalizadasBindingSource
        '
        Me.ConsultasPersonalizadasBindingSource.DataMember = "ConsultasPersonalizadas"
        Me.ConsultasPersonalizadasBindingSource.DataSource = Me.SYSAVIA
        '
        'TriggersBindingSource
        '
        Me.TriggersBindingSource.DataMember = "Triggers"
        Me.TriggersBindingSource.DataSource = Me.SYSAVIA
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colQueryID, Me.colQueryText, Me.colDataTableName, Me.colFriendlyName, Me.colBindingFilter, Me.colTipoCatalogo, Me.colIDColumn, Me.colSubQueryID})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coltrigger_name, Me.coltrigger_owner, Me.coltable_schema, Me.coltable_name, Me.colisupdate, Me.colisdelete, Me.colisinsert, Me.colisafter, Me.colisinsteadof, Me.coldisabled})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        '
        'GridControl3
        '
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.MainView = Me.AdvBandedGridView1
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.AdvBandedGridView1})
        '
        'AdvBandedGridView1
        '
        Me.AdvBandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDMenu, Me.colArea, Me.colSeccion, Me.colNombreMenu, Me.BandedGridColumn1, Me.colDescripcion, Me.colNumeroDocumento, Me.colAskFechas, Me.colAskFecha, Me.colAskCatalogoProducto, Me.colAskCatalogos1, Me.colAskInputBox, Me.colAskSucursal, Me.colInputBoxStr, Me.colCatalogos1_Tipo, Me.colCatalogos1_BindingFilter, Me.colCatalogos1_FriendlyName, Me.colCatalogoProducto_Tipo, Me.colCatalogoProducto_BindingFilter, Me.colCatalogoProducto_FriendlyName, Me.colLayoutVersion, Me.colLayoutXML, Me.colLayoutFileName, Me.colReportVersio, Me.colReportFile, Me.colReportFileName, Me.colExecutedBy, Me.colExecutedConcepto, Me.colExecutedDate, Me.colExecutedResultado, Me.colIDSistema, Me.colVBCode, Me.colSQLWhere, Me.colGrupo, Me.colIDIcon, Me.colAskCliente, Me.colAskArea, Me.colAskProveedor})
        Me.AdvBandedGridView1.GridControl = Me.GridControl3
        Me.AdvBandedGridView1.Name = "AdvBandedGridView1"
        '
        'colQueryID
        '
        Me.colQueryID.FieldName = "QueryID"
        Me.colQueryID.Name = "colQueryID"
        Me.colQueryID.Visible = True
        Me.colQueryID.VisibleIndex = 0
        '
        'colQueryText
        '
        Me.colQueryText.FieldName = "QueryText"
        Me.colQueryText.Name = "colQueryText"
        Me.colQueryText.Visible = True
        Me.colQueryText.VisibleIndex = 1
        '
        'colDataTableName
        '
        Me.colDataTableName.FieldName = "DataTableName"
        Me.colDataTableName.Name = "colDataTableName"
        Me.colDataTableName.Visible = True
        Me.colDataTableName.VisibleIndex = 2
        '
        'colFriendlyName
        '
        Me.colFriendlyName.FieldName = "FriendlyName"
        Me.colFriendlyName.Name = "colFriendlyName"
        Me.colFriendlyName.Visible = True
        Me.colFriendlyName.VisibleIndex = 3
        '
        'colBindingFilter
        '
        Me.colBindingFilter.FieldName = "BindingFilter"
        Me.colBindingFilter.Name = "colBindingFilter"
        Me.colBindingFilter.Visible = True
        Me.colBindingFilter.VisibleIndex = 4
        '
        'colTipoCatalogo
        '
        Me.colTipoCatalogo.FieldName = "TipoCatalogo"
        Me.colTipoCatalogo.Name = "colTipoCatalogo"
        Me.colTipoCatalogo.Visible = True
        Me.colTipoCatalogo.VisibleIndex = 5
        '
        'colIDColumn
        '
        Me.colIDColumn.FieldName = "IDColumn"
        Me.colIDColumn.Name = "colIDColumn"
        Me.colIDColumn.Visible = True
        Me.colIDColumn.VisibleIndex = 6
        '
        'colSubQueryID
        '
        Me.colSubQueryID.FieldName = "SubQueryID"
        Me.colSubQueryID.Name = "colSubQueryID"
        Me.colSubQueryID.Visible = True
        Me.colSubQueryID.VisibleIndex = 7
        '
        'coltrigger_name
        '
        Me.coltrigger_name.FieldName = "trigger_name"
        Me.coltrigger_name.Name = "coltrigger_name"
        Me.coltrigger_name.Visible = True
        Me.coltrigger_name.VisibleIndex = 8
        '
        'coltrigger_owner
        '
        Me.coltrigger_owner.FieldName = "trigger_owner"
        Me.coltrigger_owner.Name = "coltrigger_owner"
        Me.coltrigger_owner.Visible = True
        Me.coltrigger_owner.VisibleIndex = 9
        '
        'coltable_schema
        '
        Me.coltable_schema.FieldName = "table_schema"
        Me.coltable_schema.Name = "coltable_schema"
        Me.coltable_schema.Visible = True
        Me.coltable_schema.VisibleIndex = 10
        '
        'coltable_name
        '
        Me.coltable_name.FieldName = "table_name"
        Me.coltable_name.Name = "coltable_name"
        Me.coltable_name.Visible = True
        Me.coltable_name.VisibleIndex = 11
        '
        'colisupdate
        '
        Me.colisupdate.FieldName = "isupdate"
        Me.colisupdate.Name = "colisupdate"
        Me.colisupdate.Visible = True
        Me.colisupdate.VisibleIndex = 12
        '
        'colisdelete
        '
        Me.colisdelete.FieldName = "isdelete"
        Me.colisdelete.Name = "colisdelete"
        Me.colisdelete.Visible = True
        Me.colisdelete.VisibleIndex = 13
        '
        'colisinsert
        '
        Me.colisinsert.FieldName = "isinsert"
        Me.colisinsert.Name = "colisinsert"
        Me.colisinsert.Visible = True
        Me.colisinsert.VisibleIndex = 14
        '
        'colisafter
        '
        Me.colisafter.FieldName = "isafter"
        Me.colisafter.Name = "colisafter"
        Me.colisafter.Visible = True
        Me.colisafter.VisibleIndex = 15
        '
        'colisinsteadof
        '
        Me.colisinsteadof.FieldName = "isinsteadof"
        Me.colisinsteadof.Name = "colisinsteadof"
        Me.colisinsteadof.Visible = True
        Me.colisinsteadof.VisibleIndex = 16
        '
        'coldisabled
        '
        Me.coldisabled.FieldName = "disabled"
        Me.coldisabled.Name = "coldisabled"
        Me.coldisabled.Visible = True
        Me.coldisabled.VisibleIndex = 17
        '
        'colIDMenu
        '
        Me.colIDMenu.FieldName = "IDMenu"
        Me.colIDMenu.Name = "colIDMenu"
        Me.colIDMenu.Visible = True
        Me.colIDMenu.VisibleIndex = 18
        '
        'colArea
        '
        Me.colArea.FieldName = "Area"
        Me.colArea.Name = "colArea"
        Me.colArea.Visible = True
        Me.colArea.VisibleIndex = 19
        '
        'colSeccion
        '
        Me.colSeccion.FieldName = "Seccion"
        Me.colSeccion.Name = "colSeccion"
        Me.colSeccion.Visible = True
        Me.colSeccion.VisibleIndex = 20
        '
        'colNombreMenu
        '
        Me.colNombreMenu.FieldName = "NombreMenu"
        Me.colNombreMenu.Name = "colNombreMenu"
        Me.colNombreMenu.Visible = True
        Me.colNombreMenu.VisibleIndex = 21
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.FieldName = "BandedGridColumn1"
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        Me.BandedGridColumn1.Visible = True
        Me.BandedGridColumn1.VisibleIndex = 22
        '
        'colDescripcion
        '
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 23
        '
        'colNumeroDocumento
        '
        Me.colNumeroDocumento.FieldName = "NumeroDocumento"
        Me.colNumeroDocumento.Name = "colNumeroDocumento"
        Me.colNumeroDocumento.Visible = True
        Me.colNumeroDocumento.VisibleIndex = 24
        '
        'colAskFechas
        '
        Me.colAskFechas.FieldName = "AskFechas"
        Me.colAskFechas.Name = "colAskFechas"
        Me.colAskFechas.Visible = True
        Me.colAskFechas.VisibleIndex = 25
        '
        'colAskFecha
        '
        Me.colAskFecha.FieldName = "AskFecha"
        Me.colAskFecha.Name = "colAskFecha"
        Me.colAskFecha.Visible = True
        Me.colAskFecha.VisibleIndex = 26
        '
        'colAskCatalogoProducto
        '
        Me.colAskCatalogoProducto.FieldName = "AskCatalogoProducto"
        Me.colAskCatalogoProducto.Name = "colAskCatalogoProducto"
        Me.colAskCatalogoProducto.Visible = True
        Me.colAskCatalogoProducto.VisibleIndex = 27
        '
        'colAskCatalogos1
        '
        Me.colAskCatalogos1.FieldName = "AskCatalogos1"
        Me.colAskCatalogos1.Name = "colAskCatalogos1"
        Me.colAskCatalogos1.Visible = True
        Me.colAskCatalogos1.VisibleIndex = 28
        '
        'colAskInputBox
        '
        Me.colAskInputBox.FieldName = "AskInputBox"
        Me.colAskInputBox.Name = "colAskInputBox"
        Me.colAskInputBox.Visible = True
        Me.colAskInputBox.VisibleIndex = 29
        '
        'colAskSucursal
        '
        Me.colAskSucursal.FieldName = "AskSucursal"
        Me.colAskSucursal.Name = "colAskSucursal"
        Me.colAskSucursal.Visible = True
        Me.colAskSucursal.VisibleIndex = 30
        '
        'colInputBoxStr
        '
        Me.colInputBoxStr.FieldName = "InputBoxStr"
        Me.colInputBoxStr.Name = "colInputBoxStr"
        Me.colInputBoxStr.Visible = True
        Me.colInputBoxStr.VisibleIndex = 31
        '
        'colCatalogos1_Tipo
        '
        Me.colCatalogos1_Tipo.FieldName = "Catalogos1_Tipo"
        Me.colCatalogos1_Tipo.Name = "colCatalogos1_Tipo"
        Me.colCatalogos1_Tipo.Visible = True
        Me.colCatalogos1_Tipo.VisibleIndex = 32
        '
        'colCatalogos1_BindingFilter
        '
        Me.colCatalogos1_BindingFilter.FieldName = "Catalogos1_BindingFilter"
        Me.colCatalogos1_BindingFilter.Name = "colCatalogos1_BindingFilter"
        Me.colCatalogos1_BindingFilter.Visible = True
        Me.colCatalogos1_BindingFilter.VisibleIndex = 33
        '
        'colCatalogos1_FriendlyName
        '
        Me.colCatalogos1_FriendlyName.FieldName = "Catalogos1_FriendlyName"
        Me.colCatalogos1_FriendlyName.Name = "colCatalogos1_FriendlyName"
        Me.colCatalogos1_FriendlyName.Visible = True
        Me.colCatalogos1_FriendlyName.VisibleIndex = 34
        '
        'colCatalogoProducto_Tipo
        '
        Me.colCatalogoProducto_Tipo.FieldName = "CatalogoProducto_Tipo"
        Me.colCatalogoProducto_Tipo.Name = "colCatalogoProducto_Tipo"
        Me.colCatalogoProducto_Tipo.Visible = True
        Me.colCatalogoProducto_Tipo.VisibleIndex = 35
        '
        'colCatalogoProducto_BindingFilter
        '
        Me.colCatalogoProducto_BindingFilter.FieldName = "CatalogoProducto_BindingFilter"
        Me.colCatalogoProducto_BindingFilter.Name = "colCatalogoProducto_BindingFilter"
        Me.colCatalogoProducto_BindingFilter.Visible = True
        Me.colCatalogoProducto_BindingFilter.VisibleIndex = 36
        '
        'colCatalogoProducto_FriendlyName
        '
        Me.colCatalogoProducto_FriendlyName.FieldName = "CatalogoProducto_FriendlyName"
        Me.colCatalogoProducto_FriendlyName.Name = "colCatalogoProducto_FriendlyName"
        Me.colCatalogoProducto_FriendlyName.Visible = True
        Me.colCatalogoProducto_FriendlyName.VisibleIndex = 37
        '
        'colLayoutVersion
        '
        Me.colLayoutVersion.FieldName = "LayoutVersion"
        Me.colLayoutVersion.Name = "colLayoutVersion"
        Me.colLayoutVersion.Visible = True
        Me.colLayoutVersion.VisibleIndex = 38
        '
        'colLayoutXML
        '
        Me.colLayoutXML.FieldName = "LayoutXML"
        Me.colLayoutXML.Name = "colLayoutXML"
        Me.colLayoutXML.Visible = True
        Me.colLayoutXML.VisibleIndex = 39
        '
        'colLayoutFileName
        '
        Me.colLayoutFileName.FieldName = "LayoutFileName"
        Me.colLayoutFileName.Name = "colLayoutFileName"
        Me.colLayoutFileName.Visible = True
        Me.colLayoutFileName.VisibleIndex = 40
        '
        'colReportVersio
        '
        Me.colReportVersio.FieldName = "ReportVersio"
        Me.colReportVersio.Name = "colReportVersio"
        Me.colReportVersio.Visible = True
        Me.colReportVersio.VisibleIndex = 41
        '
        'colReportFile
        '
        Me.colReportFile.FieldName = "ReportFile"
        Me.colReportFile.Name = "colReportFile"
        Me.colReportFile.Visible = True
        Me.colReportFile.VisibleIndex = 42
        '
        'colReportFileName
        '
        Me.colReportFileName.FieldName = "ReportFileName"
        Me.colReportFileName.Name = "colReportFileName"
        Me.colReportFileName.Visible = True
        Me.colReportFileName.VisibleIndex = 43
        '
        'colExecutedBy
        '
        Me.colExecutedBy.FieldName = "ExecutedBy"
        Me.colExecutedBy.Name = "colExecutedBy"
        Me.colExecutedBy.Visible = True
        Me.colExecutedBy.VisibleIndex = 44
        '
        'colExecutedConcepto
        '
        Me.colExecutedConcepto.FieldName = "ExecutedConcepto"
        Me.colExecutedConcepto.Name = "colExecutedConcepto"
        Me.colExecutedConcepto.Visible = True
        Me.colExecutedConcepto.VisibleIndex = 45
        '
        'colExecutedDate
        '
        Me.colExecutedDate.FieldName = "ExecutedDate"
        Me.colExecutedDate.Name = "colExecutedDate"
        Me.colExecutedDate.Visible = True
        Me.colExecutedDate.VisibleIndex = 46
        '
        'colExecutedResultado
        '
        Me.colExecutedResultado.FieldName = "ExecutedResultado"
        Me.colExecutedResultado.Name = "colExecutedResultado"
        Me.colExecutedResultado.Visible = True
        Me.colExecutedResultado.VisibleIndex = 47
        '
        'colIDSistema
        '
        Me.colIDSistema.FieldName = "IDSistema"
        Me.colIDSistema.Name = "colIDSistema"
        Me.colIDSistema.Visible = True
        Me.colIDSistema.VisibleIndex = 48
        '
        'colVBCode
        '
        Me.colVBCode.FieldName = "VBCode"
        Me.colVBCode.Name = "colVBCode"
        Me.colVBCode.Visible = True
        Me.colVBCode.VisibleIndex = 49
        '
        'colSQLWhere
        '
        Me.colSQLWhere.FieldName = "SQLWhere"
        Me.colSQLWhere.Name = "colSQLWhere"
        Me.colSQLWhere.Visible = True
        Me.colSQLWhere.VisibleIndex = 50
        '
        'colGrupo
        '
        Me.colGrupo.FieldName = "Grupo"
        Me.colGrupo.Name = "colGrupo"
        Me.colGrupo.Visible = True
        Me.colGrupo.VisibleIndex = 51
        '
        'colIDIcon
        '
        Me.colIDIcon.FieldName = "IDIcon"
        Me.colIDIcon.Name = "colIDIcon"
        Me.colIDIcon.Visible = True
        Me.colIDIcon.VisibleIndex = 52
        '
        'colAskCliente
        '
        Me.colAskCliente.FieldName = "AskCliente"
        Me.colAskCliente.Name = "colAskCliente"
        Me.colAskCliente.Visible = True
        Me.colAskCliente.VisibleIndex = 53
        '
        'colAskArea
        '
        Me.colAskArea.FieldName = "AskArea"
        Me.colAskArea.Name = "colAskArea"
        Me.colAskArea.Visible = True
        Me.colAskArea.VisibleIndex = 54
        '
        'colAskProveedor
        '
        Me.colAskProveedor.FieldName = "AskProveedor"
        Me.colAskProveedor.Name = "colAskProveedor"
        Me.colAskProveedor.Visible = True
        Me.colAskProveedor.VisibleIndex = 55
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage1)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage2)
        Me.XtraTabControl1.TabPages.Add(Me.XtraTabPage4)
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
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Text = "XtraTabPage2"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Text = "XtraTabPage4"
        '
        'DockPanel2
        '
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.DockPanel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.Text = "DockPanel2"
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Text = "DockPanel1"
        '
        'panelContainer1
        '
        Me.panelContainer1.Dock = System.Windows.Forms.DockStyle.Left
        Me.panelContainer1.Name = "panelContainer1"
        Me.panelContainer1.Text = "panelContainer1"
        '
        'DockPanel3
        '
        Me.DockPanel3.Controls.Add(Me.DockPanel3_Container)
        '
        'DockPanel3_Container
        '
        Me.DockPanel3_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel3_Container.Name = "DockPanel3_Container"
        Me.DockPanel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel3.Name = "DockPanel3"
        Me.DockPanel3.Text = "DockPanel3"
        '
        'DockPanel4
        '
        Me.DockPanel4.Controls.Add(Me.DockPanel4_Container)
        '
        'DockPanel4_Container
        '
        Me.DockPanel4_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel4_Container.Name = "DockPanel4_Container"
        Me.DockPanel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel4.Name = "DockPanel4"
        Me.DockPanel4.Text = "DockPanel4"
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel2, Me.DockPanel1, Me.panelContainer1, Me.DockPanel3, Me.DockPanel4})
        '
        'DateEdit2
        '
        Me.DateEdit2.Dock = System.Windows.Forms.DockStyle.Top
        Me.DateEdit2.Name = "DateEdit2"
        '
        'DateEdit1
        '
        Me.DateEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.DateEdit1.Name = "DateEdit1"
        '
        'TextEdit1
        '
        Me.TextEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextEdit1.Name = "TextEdit1"
        '
        'TextEdit2
        '
        Me.TextEdit2.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextEdit2.Name = "TextEdit2"
        '
        'TextEdit3
        '
        Me.TextEdit3.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextEdit3.Name = "TextEdit3"
        '
        'TextEdit4
        '
        Me.TextEdit4.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextEdit4.Name = "TextEdit4"
        '
        'FastColoredTextBox1
        '
        Me.FastColoredTextBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.FastColoredTextBox1.Name = "FastColoredTextBox1"
        '
        'FastColoredTextBox2
        '
        Me.FastColoredTextBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.FastColoredTextBox2.Name = "FastColoredTextBox2"
        '
        'FastColoredTextBox3
        '
        Me.FastColoredTextBox3.Dock = System.Windows.Forms.DockStyle.Top
        Me.FastColoredTextBox3.Name = "FastColoredTextBox3"
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage2.Controls.Add(Me.GridControl2)
        Me.XtraTabPage4.Controls.Add(Me.LayoutControl1)
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridControl3.Width = 300
        '
        'MainAdminForm
        '
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.GridControl3)
        Me.Controls.Add(Me.FastColoredTextBox3)
        Me.Controls.Add(Me.DockPanel4)
        Me.Controls.Add(Me.DockPanel3)
        Me.Controls.Add(Me.FastColoredTextBox2)
        Me.Controls.Add(Me.FastColoredTextBox1)
        Me.Controls.Add(Me.panelContainer1)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.TextEdit4)
        Me.Controls.Add(Me.TextEdit3)
        Me.Controls.Add(Me.TextEdit2)
        Me.Controls.Add(Me.TextEdit1)
        Me.Controls.Add(Me.DateEdit1)
        Me.Controls.Add(Me.DateEdit2)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "MainAdminForm"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "MainAdminForm"
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents RibbonControl As RibbonControl
    Friend WithEvents RibbonPage1 As RibbonPage
    Friend WithEvents RibbonPageGroup1 As RibbonPageGroup
    Friend WithEvents RibbonStatusBar As RibbonStatusBar
    Friend WithEvents GridControl1 As GridControl
    Friend WithEvents GridView1 As GridView
    Friend WithEvents SYSAVIA As ElraDor.SYSAVIA_Administracion
    Friend WithEvents ConsultasPersonalizadasBindingSource As BindingSource
    Friend WithEvents colQueryID As GridColumn
    Friend WithEvents colQueryText As GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colDataTableName As GridColumn
    Friend WithEvents colFriendlyName As GridColumn
    Friend WithEvents colBindingFilter As GridColumn
    Friend WithEvents colTipoCatalogo As GridColumn
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents BarButtonItem1 As BarButtonItem
    Friend WithEvents BarStaticItem1 As BarStaticItem
    Friend WithEvents colIDColumn As GridColumn
    Friend WithEvents colSubQueryID As GridColumn
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BarButtonItem2 As BarButtonItem
    Friend WithEvents RibbonPage2 As RibbonPage
    Friend WithEvents RibbonPageGroup2 As RibbonPageGroup
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TriggersBindingSource As BindingSource
    Friend WithEvents coltrigger_name As GridColumn
    Friend WithEvents coltrigger_owner As GridColumn
    Friend WithEvents coltable_schema As GridColumn
    Friend WithEvents coltable_name As GridColumn
    Friend WithEvents colisupdate As GridColumn
    Friend WithEvents colisdelete As GridColumn
    Friend WithEvents colisinsert As GridColumn
    Friend WithEvents colisafter As GridColumn
    Friend WithEvents colisinsteadof As GridColumn
    Friend WithEvents coldisabled As GridColumn
    Friend WithEvents BarButtonItem3 As BarButtonItem
    Friend WithEvents BarButtonItem4 As BarButtonItem
    Friend WithEvents RibbonPageGroup3 As RibbonPageGroup
    Friend WithEvents SplitContainerControl2 As SplitContainerControl
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents DateEdit2 As DateEdit
    Friend WithEvents DateEdit1 As DateEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit1 As TextEdit
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit2 As TextEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit3 As TextEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit4 As TextEdit
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem5 As BarButtonItem
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents Administracion As ElraDor.Administracion
    Friend WithEvents SystemMenuBindingSource As BindingSource
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents AdvBandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colIDMenu As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colArea As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colSeccion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemComboBox3 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colNombreMenu As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumeroDocumento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAskFechas As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAskFecha As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAskCatalogoProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAskCatalogos1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAskInputBox As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAskSucursal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colInputBoxStr As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCatalogos1_Tipo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCatalogos1_BindingFilter As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCatalogos1_FriendlyName As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCatalogoProducto_Tipo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCatalogoProducto_BindingFilter As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCatalogoProducto_FriendlyName As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLayoutVersion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLayoutXML As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLayoutFileName As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemComboBox4 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colReportVersio As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReportFile As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReportFileName As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemComboBox5 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colExecutedBy As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colExecutedConcepto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colExecutedDate As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colExecutedResultado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDSistema As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVBCode As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSQLWhere As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colGrupo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDIcon As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAskCliente As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAskArea As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAskProveedor As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FastColoredTextBox1 As FastColoredTextBoxNS.FastColoredTextBox
    Friend WithEvents FastColoredTextBox2 As FastColoredTextBoxNS.FastColoredTextBox
    Friend WithEvents BarButtonItem14 As BarButtonItem
    Friend WithEvents RibbonPageGroup6 As RibbonPageGroup
    Friend WithEvents Status As BarStaticItem
    Friend WithEvents SeleccionLbl As BarStaticItem
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel4 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents FastColoredTextBox3 As FastColoredTextBoxNS.FastColoredTextBox
    Friend WithEvents hideContainerBottom As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents BarButtonItem15 As BarButtonItem
    Friend WithEvents RibbonPageGroup7 As RibbonPageGroup
End Class
End Namespace
