Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial NotInheritable Class FarmLinesForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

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
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.DSFarm = New ElraDor.DSFarm()
        Me.FARMLineasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDLinea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDSalubridad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreLinea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFormato_Sales = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFormato_Forma = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFormato_Gramaje = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFormato_Nombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrden_Sales = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrden_Forma = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrden_Gramaje = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrden_Nombre = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.IDLineaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NombreLineaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Formato_SalesTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Formato_FormaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Formato_GramajeTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Formato_NombreTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Orden_SalesTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Orden_FormaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Orden_GramajeTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Orden_NombreTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IDSalubridadLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForIDLinea = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDSalubridad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNombreLinea = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFormato_Sales = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFormato_Forma = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFormato_Gramaje = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFormato_Nombre = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForOrden_Sales = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForOrden_Forma = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForOrden_Gramaje = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForOrden_Nombre = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.FARMSalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDSal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDLinea1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreSal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDControl = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.GrupoSalubridadComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ItemForGrupoSalubridad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel4 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel4_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GramajeEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NombreSalEdit = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl3 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.IDSalEdit = New DevExpress.XtraEditors.TextEdit()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarStaticItem1, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem2)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem3)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem4)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem5)
        Me.Bar1.ItemLinks.Add(Me.BarButtonItem6)
        Me.Bar3.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarStaticItem1.Caption = "BarStaticItem1"
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem1)
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.Add(Me.Bar2)
        Me.BarManager1.Bars.Add(Me.Bar1)
        Me.BarManager1.Bars.Add(Me.Bar3)
        Me.DockManager1.Form = Me
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar2.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.StandaloneBarDockControl2.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl2)
        Me.StandaloneBarDockControl3.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl3)
        Me.FARMLineasBindingSource.DataSource = Me.DSFarm
        Me.FARMSalesBindingSource.DataSource = Me.DSFarm
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.FARMLineasBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.FARMSalesBindingSource
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.Add(Me.GridView2)
        Me.GridView2.GridControl = Me.GridControl2
        '
        'GridControl3
        '
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.ViewCollection.Add(Me.GridView3)
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDLinea, Me.colIDSalubridad, Me.colNombreLinea, Me.colFormato_Sales, Me.colFormato_Forma, Me.colFormato_Gramaje, Me.colFormato_Nombre, Me.colOrden_Sales, Me.colOrden_Forma, Me.colOrden_Gramaje, Me.colOrden_Nombre})
        Me.colIDLinea.FieldName = "IDLinea"
        Me.colIDLinea.Visible = True
        Me.colIDSalubridad.FieldName = "IDSalubridad"
        Me.colIDSalubridad.Visible = True
        Me.colNombreLinea.FieldName = "NombreLinea"
        Me.colNombreLinea.Visible = True
        Me.colFormato_Sales.FieldName = "Formato_Sales"
        Me.colFormato_Sales.Visible = True
        Me.colFormato_Forma.FieldName = "Formato_Forma"
        Me.colFormato_Forma.Visible = True
        Me.colFormato_Gramaje.FieldName = "Formato_Gramaje"
        Me.colFormato_Gramaje.Visible = True
        Me.colFormato_Nombre.FieldName = "Formato_Nombre"
        Me.colFormato_Nombre.Visible = True
        Me.colOrden_Sales.FieldName = "Orden_Sales"
        Me.colOrden_Sales.Visible = True
        Me.colOrden_Forma.FieldName = "Orden_Forma"
        Me.colOrden_Forma.Visible = True
        Me.colOrden_Gramaje.FieldName = "Orden_Gramaje"
        Me.colOrden_Gramaje.Visible = True
        Me.colOrden_Nombre.FieldName = "Orden_Nombre"
        Me.colOrden_Nombre.Visible = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDSal, Me.colIDLinea1, Me.colNombreSal, Me.colIDControl})
        Me.colIDSal.FieldName = "IDSal"
        Me.colIDSal.Visible = True
        Me.colIDLinea1.FieldName = "IDLinea"
        Me.colIDLinea1.Visible = True
        Me.colNombreSal.FieldName = "NombreSal"
        Me.colNombreSal.Visible = True
        Me.colIDControl.FieldName = "IDControl"
        Me.colIDControl.Visible = True
        Me.DataLayoutControl1.Root = Me.Root
        Me.Root.Items.Add(Me.ItemForIDLinea)
        Me.ItemForIDLinea.Control = Me.IDLineaTextEdit
        Me.ItemForIDLinea.Text = "ItemForIDLinea"
        Me.Root.Items.Add(Me.ItemForIDSalubridad)
        Me.ItemForIDSalubridad.Control = Me.IDSalubridadLookUpEdit
        Me.ItemForIDSalubridad.Text = "ItemForIDSalubridad"
        Me.Root.Items.Add(Me.ItemForNombreLinea)
        Me.ItemForNombreLinea.Control = Me.NombreLineaTextEdit
        Me.ItemForNombreLinea.Text = "ItemForNombreLinea"
        Me.Root.Items.Add(Me.ItemForFormato_Sales)
        Me.ItemForFormato_Sales.Control = Me.Formato_SalesTextEdit
        Me.ItemForFormato_Sales.Text = "ItemForFormato_Sales"
        Me.Root.Items.Add(Me.ItemForFormato_Forma)
        Me.ItemForFormato_Forma.Control = Me.Formato_FormaTextEdit
        Me.ItemForFormato_Forma.Text = "ItemForFormato_Forma"
        Me.Root.Items.Add(Me.ItemForFormato_Gramaje)
        Me.ItemForFormato_Gramaje.Control = Me.Formato_GramajeTextEdit
        Me.ItemForFormato_Gramaje.Text = "ItemForFormato_Gramaje"
        Me.Root.Items.Add(Me.ItemForFormato_Nombre)
        Me.ItemForFormato_Nombre.Control = Me.Formato_NombreTextEdit
        Me.ItemForFormato_Nombre.Text = "ItemForFormato_Nombre"
        Me.Root.Items.Add(Me.ItemForOrden_Sales)
        Me.ItemForOrden_Sales.Control = Me.Orden_SalesTextEdit
        Me.ItemForOrden_Sales.Text = "ItemForOrden_Sales"
        Me.Root.Items.Add(Me.ItemForOrden_Forma)
        Me.ItemForOrden_Forma.Control = Me.Orden_FormaTextEdit
        Me.ItemForOrden_Forma.Text = "ItemForOrden_Forma"
        Me.Root.Items.Add(Me.ItemForOrden_Gramaje)
        Me.ItemForOrden_Gramaje.Control = Me.Orden_GramajeTextEdit
        Me.ItemForOrden_Gramaje.Text = "ItemForOrden_Gramaje"
        Me.Root.Items.Add(Me.ItemForOrden_Nombre)
        Me.ItemForOrden_Nombre.Control = Me.Orden_NombreTextEdit
        Me.ItemForOrden_Nombre.Text = "ItemForOrden_Nombre"
        Me.Root.Items.Add(Me.ItemForGrupoSalubridad)
        Me.ItemForGrupoSalubridad.Control = Me.GrupoSalubridadComboBoxEdit
        Me.ItemForGrupoSalubridad.Text = "ItemForGrupoSalubridad"
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel1.Width = 140
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel3.Width = 140
        Me.DockPanel3.Text = "DockPanel3"
        Me.DockPanel3_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel2.Width = 140
        Me.DockPanel2.Text = "DockPanel2"
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelContainer1.Text = "panelContainer1"
        Me.DockPanel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel4.Width = 140
        Me.DockPanel4.Text = "DockPanel4"
        Me.DockPanel4_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Text = "LabelControl2"
        Me.LabelControl1.Text = "LabelControl1"
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StandaloneBarDockControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.SimpleButton1.Text = "SimpleButton1"
        Me.LabelControl3.Text = "LabelControl3"
        Me.DataLayoutControl1.Controls.Add(Me.IDLineaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NombreLineaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Formato_SalesTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Formato_FormaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Formato_GramajeTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Formato_NombreTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Orden_SalesTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Orden_FormaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Orden_GramajeTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Orden_NombreTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDSalubridadLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.GrupoSalubridadComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.LabelControl2)
        Me.DataLayoutControl1.Controls.Add(Me.LabelControl1)
        Me.DataLayoutControl1.Controls.Add(Me.GramajeEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NombreSalEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SimpleButton1)
        Me.DataLayoutControl1.Controls.Add(Me.LabelControl3)
        Me.DataLayoutControl1.Controls.Add(Me.IDSalEdit)
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel3.Controls.Add(Me.DockPanel3_Container)
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2_Container.Controls.Add(Me.GridControl2)
        Me.DockPanel2_Container.Controls.Add(Me.StandaloneBarDockControl1)
        Me.DockPanel2_Container.Controls.Add(Me.StandaloneBarDockControl2)
        Me.DockPanel4.Controls.Add(Me.DockPanel4_Container)
        Me.DockPanel4_Container.Controls.Add(Me.PanelControl1)
        Me.PanelControl1.Controls.Add(Me.GridControl3)
        Me.PanelControl1.Controls.Add(Me.StandaloneBarDockControl3)
        Me.DockPanel1_Container.Controls.Add(Me.DataLayoutControl1)
        '
        'FarmLinesForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.DockPanel3)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.DockPanel4)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "FarmLinesForm"
        Me.Text = "FarmLinesForm"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DSFarm As ElraDor.DSFarm
    Friend WithEvents FARMLineasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDLinea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDSalubridad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreLinea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFormato_Sales As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFormato_Forma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFormato_Gramaje As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFormato_Nombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrden_Sales As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrden_Forma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrden_Gramaje As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrden_Nombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents IDLineaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NombreLineaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Formato_SalesTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Formato_FormaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Formato_GramajeTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Formato_NombreTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Orden_SalesTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Orden_FormaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Orden_GramajeTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Orden_NombreTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDSalubridadLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDLinea As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDSalubridad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNombreLinea As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFormato_Sales As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFormato_Forma As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFormato_Gramaje As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFormato_Nombre As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForOrden_Sales As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForOrden_Forma As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForOrden_Gramaje As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForOrden_Nombre As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FARMSalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDSal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDLinea1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreSal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDControl As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GrupoSalubridadComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ItemForGrupoSalubridad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GramajeEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NombreSalEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl3 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents IDSalEdit As DevExpress.XtraEditors.TextEdit
End Class
End Namespace
