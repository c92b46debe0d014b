Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PositionsForm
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
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.SYSAVIA_RRHH = New ElraDor.EmployeesDataSet()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RRHHPuestosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDPuesto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClavePuesto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombrePuesto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNivel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreCorto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSalarioDiario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSalarioHora = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrestacion1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrestacion10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrestacion11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrestacion12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrestacion14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrestacion13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrestacion15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrestacion2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrestacion3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrestacion4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrestacion5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrestacion6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrestacion7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrestacion8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrestacion9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRiesgoPuesto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.SuspendLayout()
        '
        'SYSAVIA_RRHH
        '
        Me.SYSAVIA_RRHH.DataSetName = "EmployeesDataSet"
        Me.SYSAVIA_RRHH.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RRHHPuestosBindingSource
        '
        Me.RRHHPuestosBindingSource.DataMember = "RRHH_Puestos"
        Me.RRHHPuestosBindingSource.DataSource = Me.SYSAVIA_RRHH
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
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.Status})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemProgressBar1, Me.RepositoryItemLookUpEdit1})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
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
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.Status})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.RRHHPuestosBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDPuesto, Me.colClavePuesto, Me.colNombrePuesto, Me.colNivel, Me.colNombreCorto, Me.colSalarioDiario, Me.colSalarioHora, Me.colPrestacion1, Me.colPrestacion10, Me.colPrestacion11, Me.colPrestacion12, Me.colPrestacion14, Me.colPrestacion13, Me.colPrestacion15, Me.colPrestacion2, Me.colPrestacion3, Me.colPrestacion4, Me.colPrestacion5, Me.colPrestacion6, Me.colPrestacion7, Me.colPrestacion8, Me.colPrestacion9, Me.colRiesgoPuesto})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colIDPuesto.FieldName = "IDPuesto"
        Me.colIDPuesto.VisibleIndex = 0
        Me.colClavePuesto.FieldName = "ClavePuesto"
        Me.colClavePuesto.VisibleIndex = 1
        Me.colNombrePuesto.FieldName = "NombrePuesto"
        Me.colNombrePuesto.VisibleIndex = 2
        Me.colNivel.FieldName = "Nivel"
        Me.colNivel.VisibleIndex = 3
        Me.colNombreCorto.FieldName = "NombreCorto"
        Me.colNombreCorto.VisibleIndex = 4
        Me.colSalarioDiario.FieldName = "SalarioDiario"
        Me.colSalarioDiario.VisibleIndex = 5
        Me.colSalarioHora.FieldName = "SalarioHora"
        Me.colSalarioHora.VisibleIndex = 6
        Me.colPrestacion1.FieldName = "Prestacion1"
        Me.colPrestacion1.VisibleIndex = 7
        Me.colPrestacion10.FieldName = "Prestacion10"
        Me.colPrestacion10.VisibleIndex = 8
        Me.colPrestacion11.FieldName = "Prestacion11"
        Me.colPrestacion11.VisibleIndex = 9
        Me.colPrestacion12.FieldName = "Prestacion12"
        Me.colPrestacion12.VisibleIndex = 10
        Me.colPrestacion14.FieldName = "Prestacion14"
        Me.colPrestacion14.VisibleIndex = 11
        Me.colPrestacion13.FieldName = "Prestacion13"
        Me.colPrestacion13.VisibleIndex = 12
        Me.colPrestacion15.FieldName = "Prestacion15"
        Me.colPrestacion15.VisibleIndex = 13
        Me.colPrestacion2.FieldName = "Prestacion2"
        Me.colPrestacion2.VisibleIndex = 14
        Me.colPrestacion3.FieldName = "Prestacion3"
        Me.colPrestacion3.VisibleIndex = 15
        Me.colPrestacion4.FieldName = "Prestacion4"
        Me.colPrestacion4.VisibleIndex = 16
        Me.colPrestacion5.FieldName = "Prestacion5"
        Me.colPrestacion5.VisibleIndex = 17
        Me.colPrestacion6.FieldName = "Prestacion6"
        Me.colPrestacion6.VisibleIndex = 18
        Me.colPrestacion7.FieldName = "Prestacion7"
        Me.colPrestacion7.VisibleIndex = 19
        Me.colPrestacion8.FieldName = "Prestacion8"
        Me.colPrestacion8.VisibleIndex = 20
        Me.colPrestacion9.FieldName = "Prestacion9"
        Me.colPrestacion9.VisibleIndex = 21
        Me.colRiesgoPuesto.FieldName = "RiesgoPuesto"
        Me.colRiesgoPuesto.VisibleIndex = 22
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
        'PositionsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "PositionsForm"
        Me.Text = "PositionsForm"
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
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents SYSAVIA_RRHH As ElraDor.EmployeesDataSet
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RRHHPuestosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDPuesto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClavePuesto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombrePuesto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNivel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreCorto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSalarioDiario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSalarioHora As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrestacion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrestacion10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrestacion11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrestacion12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrestacion14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrestacion13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrestacion15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrestacion2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrestacion3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrestacion4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrestacion5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrestacion6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrestacion7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrestacion8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrestacion9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRiesgoPuesto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
End Class
End Namespace
