Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CommissionsForm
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
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Reportes = New Global.ElraDor.Reportes()
        Me.ComisionesBindingSource = New BindingSource()
        Me.colIDComision = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreComision = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDesde = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHasta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEsquema = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ComisionesDetalleBindingSource = New BindingSource()
        Me.GridView2 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.colIDComisionDetalle = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDComision1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumSuc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumSucMetaCantidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumSucMetaPesos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumSucPorcComision = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumSucPesosComision = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCreatedTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDTipoProd = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDTipoProdMetaCantidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDTipoProdMetaPesos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDTipoProdPorcComision = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDTipoProdPesosComision = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDUser = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDUserMetaCantidad = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDUserMetaPesos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDUserPorcComision = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDUserPesosComision = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.StatusA = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.SYSAVIA = New Global.ElraDor.MbDataSet()
        Me.SucursalesBindingSource = New BindingSource()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.colEsquema1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.ComisionesTableAdapter1 = New ElraDor.SYSAVIATableAdapters.ComisionesTableAdapter()
        Me.ComisionesDetalleTableAdapter1 = New ElraDor.SYSAVIATableAdapters.ComisionesDetalleTableAdapter()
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
        'StatusA
        '
        Me.StatusA.Caption = "StatusA"
        Me.StatusA.Name = "StatusA"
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
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.StatusA, Me.BarButtonItem5, Me.BarButtonItem6})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.StatusA)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'ComisionesBindingSource
        '
        Me.ComisionesBindingSource.DataMember = "Comisiones"
        Me.ComisionesBindingSource.DataSource = Me.Reportes
        '
        'ComisionesDetalleBindingSource
        '
        Me.ComisionesDetalleBindingSource.DataMember = "Comisiones_Detalle"
        Me.ComisionesDetalleBindingSource.DataSource = Me.Reportes
        '
        'SucursalesBindingSource
        '
        Me.SucursalesBindingSource.DataMember = "Sucursales"
        Me.SucursalesBindingSource.DataSource = Me.SYSAVIA
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.ComisionesDetalleBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDComisionDetalle, Me.colIDComision1, Me.colNumSuc, Me.colNumSucMetaCantidad, Me.colNumSucMetaPesos, Me.colNumSucPorcComision, Me.colNumSucPesosComision, Me.colCreatedBy, Me.colCreatedTime, Me.colIDTipoProd, Me.colIDTipoProdMetaCantidad, Me.colIDTipoProdMetaPesos, Me.colIDTipoProdPorcComision, Me.colIDTipoProdPesosComision, Me.colIDUser, Me.colIDUserMetaCantidad, Me.colIDUserMetaPesos, Me.colIDUserPorcComision, Me.colIDUserPesosComision, Me.colEsquema1})
        Me.GridView2.GridControl = Me.GridControl2
        Me.colIDComisionDetalle.FieldName = "IDComisionDetalle"
        Me.colIDComisionDetalle.Name = "colIDComisionDetalle"
        Me.colIDComisionDetalle.Visible = True
        Me.colIDComisionDetalle.VisibleIndex = 0
        Me.colIDComision1.FieldName = "IDComision1"
        Me.colIDComision1.Name = "colIDComision1"
        Me.colIDComision1.Visible = True
        Me.colIDComision1.VisibleIndex = 1
        Me.colNumSuc.FieldName = "NumSuc"
        Me.colNumSuc.Name = "colNumSuc"
        Me.colNumSuc.Visible = True
        Me.colNumSuc.VisibleIndex = 2
        Me.colNumSucMetaCantidad.FieldName = "NumSucMetaCantidad"
        Me.colNumSucMetaCantidad.Name = "colNumSucMetaCantidad"
        Me.colNumSucMetaCantidad.Visible = True
        Me.colNumSucMetaCantidad.VisibleIndex = 3
        Me.colNumSucMetaPesos.FieldName = "NumSucMetaPesos"
        Me.colNumSucMetaPesos.Name = "colNumSucMetaPesos"
        Me.colNumSucMetaPesos.Visible = True
        Me.colNumSucMetaPesos.VisibleIndex = 4
        Me.colNumSucPorcComision.FieldName = "NumSucPorcComision"
        Me.colNumSucPorcComision.Name = "colNumSucPorcComision"
        Me.colNumSucPorcComision.Visible = True
        Me.colNumSucPorcComision.VisibleIndex = 5
        Me.colNumSucPesosComision.FieldName = "NumSucPesosComision"
        Me.colNumSucPesosComision.Name = "colNumSucPesosComision"
        Me.colNumSucPesosComision.Visible = True
        Me.colNumSucPesosComision.VisibleIndex = 6
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.Name = "colCreatedBy"
        Me.colCreatedBy.Visible = True
        Me.colCreatedBy.VisibleIndex = 7
        Me.colCreatedTime.FieldName = "CreatedTime"
        Me.colCreatedTime.Name = "colCreatedTime"
        Me.colCreatedTime.Visible = True
        Me.colCreatedTime.VisibleIndex = 8
        Me.colIDTipoProd.FieldName = "IDTipoProd"
        Me.colIDTipoProd.Name = "colIDTipoProd"
        Me.colIDTipoProd.Visible = True
        Me.colIDTipoProd.VisibleIndex = 9
        Me.colIDTipoProdMetaCantidad.FieldName = "IDTipoProdMetaCantidad"
        Me.colIDTipoProdMetaCantidad.Name = "colIDTipoProdMetaCantidad"
        Me.colIDTipoProdMetaCantidad.Visible = True
        Me.colIDTipoProdMetaCantidad.VisibleIndex = 10
        Me.colIDTipoProdMetaPesos.FieldName = "IDTipoProdMetaPesos"
        Me.colIDTipoProdMetaPesos.Name = "colIDTipoProdMetaPesos"
        Me.colIDTipoProdMetaPesos.Visible = True
        Me.colIDTipoProdMetaPesos.VisibleIndex = 11
        Me.colIDTipoProdPorcComision.FieldName = "IDTipoProdPorcComision"
        Me.colIDTipoProdPorcComision.Name = "colIDTipoProdPorcComision"
        Me.colIDTipoProdPorcComision.Visible = True
        Me.colIDTipoProdPorcComision.VisibleIndex = 12
        Me.colIDTipoProdPesosComision.FieldName = "IDTipoProdPesosComision"
        Me.colIDTipoProdPesosComision.Name = "colIDTipoProdPesosComision"
        Me.colIDTipoProdPesosComision.Visible = True
        Me.colIDTipoProdPesosComision.VisibleIndex = 13
        Me.colIDUser.FieldName = "IDUser"
        Me.colIDUser.Name = "colIDUser"
        Me.colIDUser.Visible = True
        Me.colIDUser.VisibleIndex = 14
        Me.colIDUserMetaCantidad.FieldName = "IDUserMetaCantidad"
        Me.colIDUserMetaCantidad.Name = "colIDUserMetaCantidad"
        Me.colIDUserMetaCantidad.Visible = True
        Me.colIDUserMetaCantidad.VisibleIndex = 15
        Me.colIDUserMetaPesos.FieldName = "IDUserMetaPesos"
        Me.colIDUserMetaPesos.Name = "colIDUserMetaPesos"
        Me.colIDUserMetaPesos.Visible = True
        Me.colIDUserMetaPesos.VisibleIndex = 16
        Me.colIDUserPorcComision.FieldName = "IDUserPorcComision"
        Me.colIDUserPorcComision.Name = "colIDUserPorcComision"
        Me.colIDUserPorcComision.Visible = True
        Me.colIDUserPorcComision.VisibleIndex = 17
        Me.colIDUserPesosComision.FieldName = "IDUserPesosComision"
        Me.colIDUserPesosComision.Name = "colIDUserPesosComision"
        Me.colIDUserPesosComision.Visible = True
        Me.colIDUserPesosComision.VisibleIndex = 18
        Me.colEsquema1.FieldName = "Esquema1"
        Me.colEsquema1.Name = "colEsquema1"
        Me.colEsquema1.Visible = True
        Me.colEsquema1.VisibleIndex = 19
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ComisionesBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDComision, Me.colNombreComision, Me.colDesde, Me.colHasta, Me.colEsquema})
        Me.GridView1.GridControl = Me.GridControl1
        Me.colIDComision.FieldName = "IDComision"
        Me.colIDComision.Name = "colIDComision"
        Me.colIDComision.Visible = True
        Me.colIDComision.VisibleIndex = 0
        Me.colNombreComision.FieldName = "NombreComision"
        Me.colNombreComision.Name = "colNombreComision"
        Me.colNombreComision.Visible = True
        Me.colNombreComision.VisibleIndex = 1
        Me.colDesde.FieldName = "Desde"
        Me.colDesde.Name = "colDesde"
        Me.colDesde.Visible = True
        Me.colDesde.VisibleIndex = 2
        Me.colHasta.FieldName = "Hasta"
        Me.colHasta.Name = "colHasta"
        Me.colHasta.Visible = True
        Me.colHasta.VisibleIndex = 3
        Me.colEsquema.FieldName = "Esquema"
        Me.colEsquema.Name = "colEsquema"
        Me.colEsquema.Visible = True
        Me.colEsquema.VisibleIndex = 4
        '
        'LabelControl1
        '
        Me.LabelControl1.Text = "LabelControl1"
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Name = "LabelControl1"
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridControl1.Width = 300
        '
        'CommissionsForm
        '
        Me.ClientSize = New System.Drawing.Size(1200, 720)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "CommissionsForm"
        Me.Text = "CommissionsForm"
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Reportes As Global.ElraDor.Reportes
    Friend WithEvents ComisionesBindingSource As BindingSource
    Friend WithEvents colIDComision As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreComision As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDesde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHasta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEsquema As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ComisionesDetalleBindingSource As BindingSource
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents colIDComisionDetalle As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDComision1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumSuc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumSucMetaCantidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumSucMetaPesos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumSucPorcComision As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumSucPesosComision As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreatedTime As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDTipoProd As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDTipoProdMetaCantidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDTipoProdMetaPesos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDTipoProdPorcComision As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDTipoProdPesosComision As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDUser As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDUserMetaCantidad As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDUserMetaPesos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDUserPorcComision As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDUserPesosComision As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StatusA As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents SYSAVIA As Global.ElraDor.MbDataSet
    Friend WithEvents SucursalesBindingSource As BindingSource
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colEsquema1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents ComisionesTableAdapter1 As ElraDor.SYSAVIATableAdapters.ComisionesTableAdapter
    Friend WithEvents ComisionesDetalleTableAdapter1 As ElraDor.SYSAVIATableAdapters.ComisionesDetalleTableAdapter
End Class
End Namespace
