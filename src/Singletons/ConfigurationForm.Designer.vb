Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigurationForm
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

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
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
        Me.SYSAVIA_Administracion = New ElraDor.SYSAVIA_Administracion()
        Me.CONFIGURACIONESBindingSource = New System.Windows.Forms.BindingSource()
        Me.colTipoConfig = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDConfig = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreConfiguracion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.ConfigNameEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ConfigTypeCombo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.T100C1001_Valor1 = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.T100C1001_NValor1 = New DevExpress.XtraEditors.TextEdit()
        Me.T100C1001_Valor3 = New DevExpress.XtraEditors.TextEdit()
        Me.T100C1001_Valor2 = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.T100C1200_Valor3 = New DevExpress.XtraEditors.TextEdit()
        Me.T100C1200_Valor2 = New DevExpress.XtraEditors.TextEdit()
        Me.T100C1200_Valor1 = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.T100C1201_NValor1 = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ToggleSwitch1 = New DevExpress.XtraEditors.ToggleSwitch()
        Me.T100C3000_Valor2 = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.T100C3001_NValor1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.Timbrado = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel4_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.ToggleSwitch2 = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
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
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'SYSAVIA_Administracion
        '
        Me.SYSAVIA_Administracion.DataSetName = "SYSAVIA_Administracion"
        '
        'CONFIGURACIONESBindingSource
        '
        Me.CONFIGURACIONESBindingSource.DataMember = "CONFIGURACIONES"
        Me.CONFIGURACIONESBindingSource.DataSource = Me.SYSAVIA_Administracion
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.CONFIGURACIONESBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTipoConfig, Me.colIDConfig, Me.colNombreConfiguracion, Me.colNValor1, Me.colNValor2, Me.colNValor3, Me.colValor1, Me.colValor2, Me.colValor3})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'colTipoConfig
        '
        Me.colTipoConfig.FieldName = "TipoConfig"
        Me.colTipoConfig.Name = "colTipoConfig"
        Me.colTipoConfig.Visible = True
        Me.colTipoConfig.VisibleIndex = 0
        '
        'colIDConfig
        '
        Me.colIDConfig.FieldName = "IDConfig"
        Me.colIDConfig.Name = "colIDConfig"
        Me.colIDConfig.Visible = True
        Me.colIDConfig.VisibleIndex = 1
        '
        'colNombreConfiguracion
        '
        Me.colNombreConfiguracion.FieldName = "NombreConfiguracion"
        Me.colNombreConfiguracion.Name = "colNombreConfiguracion"
        Me.colNombreConfiguracion.Visible = True
        Me.colNombreConfiguracion.VisibleIndex = 2
        '
        'colNValor1
        '
        Me.colNValor1.FieldName = "NValor1"
        Me.colNValor1.Name = "colNValor1"
        Me.colNValor1.Visible = True
        Me.colNValor1.VisibleIndex = 3
        '
        'colNValor2
        '
        Me.colNValor2.FieldName = "NValor2"
        Me.colNValor2.Name = "colNValor2"
        Me.colNValor2.Visible = True
        Me.colNValor2.VisibleIndex = 4
        '
        'colNValor3
        '
        Me.colNValor3.FieldName = "NValor3"
        Me.colNValor3.Name = "colNValor3"
        Me.colNValor3.Visible = True
        Me.colNValor3.VisibleIndex = 5
        '
        'colValor1
        '
        Me.colValor1.FieldName = "Valor1"
        Me.colValor1.Name = "colValor1"
        Me.colValor1.Visible = True
        Me.colValor1.VisibleIndex = 6
        '
        'colValor2
        '
        Me.colValor2.FieldName = "Valor2"
        Me.colValor2.Name = "colValor2"
        Me.colValor2.Visible = True
        Me.colValor2.VisibleIndex = 7
        '
        'colValor3
        '
        Me.colValor3.FieldName = "Valor3"
        Me.colValor3.Name = "colValor3"
        Me.colValor3.Visible = True
        Me.colValor3.VisibleIndex = 8
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.Root
        '
        'Root
        '
        Me.Root.Name = "Root"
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
        'Timbrado
        '
        Me.Timbrado.Dock = System.Windows.Forms.DockStyle.Left
        Me.Timbrado.Name = "Timbrado"
        Me.Timbrado.Text = "Timbrado"
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel1, Me.panelContainer1, Me.DockPanel2, Me.DockPanel3, Me.Timbrado})
        '
        'ConfigNameEdit
        '
        Me.ConfigNameEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.ConfigNameEdit.Name = "ConfigNameEdit"
        '
        'ConfigTypeCombo
        '
        Me.ConfigTypeCombo.Dock = System.Windows.Forms.DockStyle.Top
        Me.ConfigTypeCombo.Name = "ConfigTypeCombo"
        '
        'T100C1001_Valor1
        '
        Me.T100C1001_Valor1.Dock = System.Windows.Forms.DockStyle.Top
        Me.T100C1001_Valor1.Name = "T100C1001_Valor1"
        '
        'T100C1001_NValor1
        '
        Me.T100C1001_NValor1.Dock = System.Windows.Forms.DockStyle.Top
        Me.T100C1001_NValor1.Name = "T100C1001_NValor1"
        '
        'T100C1001_Valor3
        '
        Me.T100C1001_Valor3.Dock = System.Windows.Forms.DockStyle.Top
        Me.T100C1001_Valor3.Name = "T100C1001_Valor3"
        '
        'T100C1001_Valor2
        '
        Me.T100C1001_Valor2.Dock = System.Windows.Forms.DockStyle.Top
        Me.T100C1001_Valor2.Name = "T100C1001_Valor2"
        '
        'T100C1200_Valor3
        '
        Me.T100C1200_Valor3.Dock = System.Windows.Forms.DockStyle.Top
        Me.T100C1200_Valor3.Name = "T100C1200_Valor3"
        '
        'T100C1200_Valor2
        '
        Me.T100C1200_Valor2.Dock = System.Windows.Forms.DockStyle.Top
        Me.T100C1200_Valor2.Name = "T100C1200_Valor2"
        '
        'T100C1200_Valor1
        '
        Me.T100C1200_Valor1.Dock = System.Windows.Forms.DockStyle.Top
        Me.T100C1200_Valor1.Name = "T100C1200_Valor1"
        '
        'T100C1201_NValor1
        '
        Me.T100C1201_NValor1.Text = "T100C1201_NValor1"
        Me.T100C1201_NValor1.Dock = System.Windows.Forms.DockStyle.Top
        Me.T100C1201_NValor1.Name = "T100C1201_NValor1"
        '
        'ToggleSwitch1
        '
        Me.ToggleSwitch1.Text = "ToggleSwitch1"
        Me.ToggleSwitch1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToggleSwitch1.Name = "ToggleSwitch1"
        '
        'T100C3000_Valor2
        '
        Me.T100C3000_Valor2.Dock = System.Windows.Forms.DockStyle.Top
        Me.T100C3000_Valor2.Name = "T100C3000_Valor2"
        '
        'ToggleSwitch2
        '
        Me.ToggleSwitch2.Text = "ToggleSwitch2"
        Me.ToggleSwitch2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToggleSwitch2.Name = "ToggleSwitch2"
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LayoutControl1.Width = 300
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.LayoutControl2.Width = 300
        '
        'ConfigurationForm
        '
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.LayoutControl2)
        Me.Controls.Add(Me.ToggleSwitch2)
        Me.Controls.Add(Me.Timbrado)
        Me.Controls.Add(Me.T100C3000_Valor2)
        Me.Controls.Add(Me.ToggleSwitch1)
        Me.Controls.Add(Me.T100C1201_NValor1)
        Me.Controls.Add(Me.T100C1200_Valor1)
        Me.Controls.Add(Me.T100C1200_Valor2)
        Me.Controls.Add(Me.T100C1200_Valor3)
        Me.Controls.Add(Me.DockPanel3)
        Me.Controls.Add(Me.T100C1001_Valor2)
        Me.Controls.Add(Me.T100C1001_Valor3)
        Me.Controls.Add(Me.T100C1001_NValor1)
        Me.Controls.Add(Me.T100C1001_Valor1)
        Me.Controls.Add(Me.ConfigTypeCombo)
        Me.Controls.Add(Me.ConfigNameEdit)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.panelContainer1)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "ConfigurationForm"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "ConfigurationForm"
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SYSAVIA_Administracion As ElraDor.SYSAVIA_Administracion
    Friend WithEvents CONFIGURACIONESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colTipoConfig As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDConfig As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreConfiguracion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents ConfigNameEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ConfigTypeCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents T100C1001_Valor1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents T100C1001_NValor1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T100C1001_Valor3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T100C1001_Valor2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents T100C1200_Valor3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T100C1200_Valor2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents T100C1200_Valor1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents T100C1201_NValor1 As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ToggleSwitch1 As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents T100C3000_Valor2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents T100C3001_NValor1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Timbrado As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents ToggleSwitch2 As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
End Class
End Namespace
