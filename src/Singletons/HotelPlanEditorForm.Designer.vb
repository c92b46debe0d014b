Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial NotInheritable Class HotelPlanEditorForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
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
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DS_HOTEL = New ElraDor.DS_HOTEL()
        Me.HOTPlanesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDPlan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombrePlan = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCampo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.HOTTarifasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.HOTPlanesTarifasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDPlanTarifa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDPlan1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDTarifa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.HOTPlanesComplementosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDPlanComplemento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDPlan2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImporteConIVA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Status = New DevExpress.XtraBars.BarStaticItem()
        Me.Status2 = New DevExpress.XtraBars.BarStaticItem()
        Me.colEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaAlta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVigencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPorPersona = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOpcional = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioPorPersona = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioDoble = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioTiple = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioCuadruple = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colIDTipoRoom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.SplitContainerControl3 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl4 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.colTarifaVariable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMoneda = New DevExpress.XtraGrid.Columns.GridColumn()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.Status, Me.Status2, Me.BarButtonItem5, Me.BarButtonItem6})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem4)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem5)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.Status.Caption = "Status"
        Me.Status2.Caption = "Status2"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.RibbonStatusBar.ItemLinks.Add(Me.Status)
        Me.RibbonStatusBar.ItemLinks.Add(Me.Status2)
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.Add(Me.Bar1)
        Me.DockManager1.Form = Me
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
        Me.HOTPlanesBindingSource.DataMember = "HOT_Planes"
        Me.HOTPlanesBindingSource.DataSource = Me.DS_HOTEL
        Me.HOTTarifasBindingSource.DataMember = "HOT_Tarifas"
        Me.HOTTarifasBindingSource.DataSource = Me.DS_HOTEL
        Me.HOTPlanesTarifasBindingSource.DataMember = "HOT_Planes_Tarifas"
        Me.HOTPlanesTarifasBindingSource.DataSource = Me.DS_HOTEL
        Me.HOTPlanesComplementosBindingSource.DataMember = "HOT_Planes_Complementos"
        Me.HOTPlanesComplementosBindingSource.DataSource = Me.DS_HOTEL
        Me.ProductosBindingSource.DataMember = "Productos"
        Me.ProductosBindingSource.DataSource = Me.DS_HOTEL
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.HOTPlanesBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.HOTPlanesTarifasBindingSource
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.Add(Me.GridView2)
        Me.GridView2.GridControl = Me.GridControl2
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.HOTPlanesComplementosBindingSource
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.ViewCollection.Add(Me.GridView3)
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridControl3.RepositoryItems.Add(Me.RepositoryItemLookUpEdit1)
        Me.GridControl3.RepositoryItems.Add(Me.RepositoryItemLookUpEdit2)
        '
        'GridControl4
        '
        Me.GridControl4.DataSource = Me.HOTTarifasBindingSource
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.ViewCollection.Add(Me.GridView4)
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridControl4.RepositoryItems.Add(Me.RepositoryItemLookUpEdit3)
        Me.GridControl4.RepositoryItems.Add(Me.RepositoryItemButtonEdit1)
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDPlan, Me.colNombrePlan, Me.colCampo1})
        Me.colIDPlan.FieldName = "IDPlan"
        Me.colIDPlan.Visible = True
        Me.colNombrePlan.FieldName = "NombrePlan"
        Me.colNombrePlan.Visible = True
        Me.colCampo1.FieldName = "Campo1"
        Me.colCampo1.Visible = True
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDPlanTarifa, Me.colIDPlan1, Me.colIDTarifa, Me.colIDPlanComplemento, Me.colIDPlan2, Me.colIDProducto, Me.colImporteConIVA, Me.colEstado, Me.colFechaAlta, Me.colVigencia, Me.colPorPersona, Me.colOpcional})
        Me.colIDPlanTarifa.FieldName = "IDPlanTarifa"
        Me.colIDPlanTarifa.Visible = True
        Me.colIDPlan1.FieldName = "IDPlan"
        Me.colIDPlan1.Visible = True
        Me.colIDTarifa.FieldName = "IDTarifa"
        Me.colIDTarifa.Visible = True
        Me.colIDPlanComplemento.FieldName = "IDPlanComplemento"
        Me.colIDPlanComplemento.Visible = True
        Me.colIDPlan2.FieldName = "IDPlan"
        Me.colIDPlan2.Visible = True
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.Visible = True
        Me.colImporteConIVA.FieldName = "ImporteConIVA"
        Me.colImporteConIVA.Visible = True
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.Visible = True
        Me.colFechaAlta.FieldName = "FechaAlta"
        Me.colFechaAlta.Visible = True
        Me.colVigencia.FieldName = "Vigencia"
        Me.colVigencia.Visible = True
        Me.colPorPersona.FieldName = "PorPersona"
        Me.colPorPersona.Visible = True
        Me.colOpcional.FieldName = "Opcional"
        Me.colOpcional.Visible = True
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDescripcion, Me.colPrecioPorPersona, Me.colPrecioDoble, Me.colPrecioTiple, Me.colPrecioCuadruple, Me.colIDTipoRoom, Me.colTarifaVariable, Me.colMoneda})
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Visible = True
        Me.colPrecioPorPersona.FieldName = "PrecioPorPersona"
        Me.colPrecioPorPersona.Visible = True
        Me.colPrecioDoble.FieldName = "PrecioDoble"
        Me.colPrecioDoble.Visible = True
        Me.colPrecioTiple.FieldName = "PrecioTiple"
        Me.colPrecioTiple.Visible = True
        Me.colPrecioCuadruple.FieldName = "PrecioCuadruple"
        Me.colPrecioCuadruple.Visible = True
        Me.colIDTipoRoom.FieldName = "IDTipoRoom"
        Me.colIDTipoRoom.Visible = True
        Me.colTarifaVariable.FieldName = "TarifaVariable"
        Me.colTarifaVariable.Visible = True
        Me.colMoneda.FieldName = "Moneda"
        Me.colMoneda.Visible = True
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitContainerControl1.Height = 200
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl4.Height = 200
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Height = 200
        Me.SimpleButton1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton1.Text = "SimpleButton1"
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitContainerControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitContainerControl4.Height = 200
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl2)
        Me.PanelControl1.Controls.Add(Me.SplitContainerControl3)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.StandaloneBarDockControl1)
        Me.PanelControl1.Controls.Add(Me.SplitContainerControl4)
        '
        'HotelPlanEditorForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.GridControl3)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.GridControl4)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "HotelPlanEditorForm"
        Me.Text = "HotelPlanEditorForm"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DS_HOTEL As ElraDor.DS_HOTEL
    Friend WithEvents HOTPlanesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDPlan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombrePlan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCampo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents HOTTarifasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents HOTPlanesTarifasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDPlanTarifa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDPlan1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDTarifa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents HOTPlanesComplementosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDPlanComplemento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDPlan2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProducto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporteConIVA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents Status2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents colEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaAlta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVigencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPorPersona As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOpcional As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioPorPersona As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioDoble As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioTiple As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioCuadruple As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents colIDTipoRoom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents SplitContainerControl3 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControl4 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colTarifaVariable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMoneda As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
