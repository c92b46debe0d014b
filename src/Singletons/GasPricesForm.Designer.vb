Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GasPricesForm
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
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GasDS = New ElraDor.GasDS()
        Me.GASPreciosBindingSource = New System.Windows.Forms.BindingSource()
        Me.colIDPrecio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumSuc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioMagna = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioPremium = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioDiesel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIEPSMagna = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIEPSDiesel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIEPSPremium = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProductoMagna = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProductoPremium = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProductoDiesel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.SYSAVIA = New ElraDor.MbDataSet()
        Me.SucursalesBindingSource = New System.Windows.Forms.BindingSource()
        Me.SuspendLayout()
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'SucursalesBindingSource
        '
        Me.SucursalesBindingSource.DataMember = "Sucursales"
        Me.SucursalesBindingSource.DataSource = Me.SYSAVIA
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.GASPreciosBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDPrecio, Me.colFecha, Me.colNumSuc, Me.colPrecioMagna, Me.colPrecioPremium, Me.colPrecioDiesel, Me.colIEPSMagna, Me.colIEPSDiesel, Me.colIEPSPremium, Me.colIDProductoMagna, Me.colIDProductoPremium, Me.colIDProductoDiesel})
        Me.GridView1.GridControl = Me.GridControl1
        Me.colIDPrecio.FieldName = "IDPrecio"
        Me.colIDPrecio.Name = "colIDPrecio"
        Me.colIDPrecio.Visible = True
        Me.colIDPrecio.VisibleIndex = 0
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Name = "colFecha"
        Me.colFecha.Visible = True
        Me.colFecha.VisibleIndex = 1
        Me.colNumSuc.FieldName = "NumSuc"
        Me.colNumSuc.Name = "colNumSuc"
        Me.colNumSuc.Visible = True
        Me.colNumSuc.VisibleIndex = 2
        Me.colPrecioMagna.FieldName = "PrecioMagna"
        Me.colPrecioMagna.Name = "colPrecioMagna"
        Me.colPrecioMagna.Visible = True
        Me.colPrecioMagna.VisibleIndex = 3
        Me.colPrecioPremium.FieldName = "PrecioPremium"
        Me.colPrecioPremium.Name = "colPrecioPremium"
        Me.colPrecioPremium.Visible = True
        Me.colPrecioPremium.VisibleIndex = 4
        Me.colPrecioDiesel.FieldName = "PrecioDiesel"
        Me.colPrecioDiesel.Name = "colPrecioDiesel"
        Me.colPrecioDiesel.Visible = True
        Me.colPrecioDiesel.VisibleIndex = 5
        Me.colIEPSMagna.FieldName = "IEPSMagna"
        Me.colIEPSMagna.Name = "colIEPSMagna"
        Me.colIEPSMagna.Visible = True
        Me.colIEPSMagna.VisibleIndex = 6
        Me.colIEPSDiesel.FieldName = "IEPSDiesel"
        Me.colIEPSDiesel.Name = "colIEPSDiesel"
        Me.colIEPSDiesel.Visible = True
        Me.colIEPSDiesel.VisibleIndex = 7
        Me.colIEPSPremium.FieldName = "IEPSPremium"
        Me.colIEPSPremium.Name = "colIEPSPremium"
        Me.colIEPSPremium.Visible = True
        Me.colIEPSPremium.VisibleIndex = 8
        Me.colIDProductoMagna.FieldName = "IDProductoMagna"
        Me.colIDProductoMagna.Name = "colIDProductoMagna"
        Me.colIDProductoMagna.Visible = True
        Me.colIDProductoMagna.VisibleIndex = 9
        Me.colIDProductoPremium.FieldName = "IDProductoPremium"
        Me.colIDProductoPremium.Name = "colIDProductoPremium"
        Me.colIDProductoPremium.Visible = True
        Me.colIDProductoPremium.VisibleIndex = 10
        Me.colIDProductoDiesel.FieldName = "IDProductoDiesel"
        Me.colIDProductoDiesel.Name = "colIDProductoDiesel"
        Me.colIDProductoDiesel.Visible = True
        Me.colIDProductoDiesel.VisibleIndex = 11
        '
        'GasPricesForm
        '
        Me.ClientSize = New System.Drawing.Size(1200, 720)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "GasPricesForm"
        Me.Text = "GasPricesForm"
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GasDS As ElraDor.GasDS
    Friend WithEvents GASPreciosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDPrecio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumSuc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioMagna As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioPremium As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioDiesel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIEPSMagna As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIEPSDiesel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIEPSPremium As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProductoMagna As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProductoPremium As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProductoDiesel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents SucursalesBindingSource As System.Windows.Forms.BindingSource
End Class
End Namespace
