Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TaskForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents CRM_DS As Global.ElraDor.CRM_DS
    Friend WithEvents CRMTareasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IDTareaSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents FechaRegistroDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaInicioDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaFinalDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents IDProyectoSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents FechaRecordatorioDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents IDTipoTareaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ObservacionesMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForFechaRegistro As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaInicio As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDTipoTarea As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForObservaciones As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaRecordatorio As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDTarea As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDProyecto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaFinal As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DataLayoutControl2 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents Persona_NombreTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Persona_PuestoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Persona_TelefonoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Persona_EmailTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Persona_Telefono2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForPersona_Nombre As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPersona_Puesto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPersona_Telefono As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPersona_Email As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPersona_Telefono2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DataLayoutControl3 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents Domicilio_CalleTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Domicilio_ColoniaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Domicilio_EstadoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Domicilio_ReferenciaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForDomicilio_Calle As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDomicilio_Colonia As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDomicilio_Estado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDomicilio_Referencia As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SchedulerStorage1 As DevExpress.XtraScheduler.SchedulerStorage
    Friend WithEvents CRMTiposTareasBindingSource As BindingSource
    Friend WithEvents DockPanel4 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CRMTareasUsuariosBindingSource As BindingSource
    Friend WithEvents colIDTareaUsuario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDTarea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFuncion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents UsuariosRepository As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents panelContainer2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LoadInfoWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents DataSet1_Principal As Global.ElraDor.DataSet1_Principal
    Friend WithEvents USUARIOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents CRMTareasObservacionesBindingSource As BindingSource
    Friend WithEvents colIDTareaObservacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDTarea1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDUser1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colObservacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaRegistro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoObservacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents StatusLookup As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PorcentajeProgresoTrackBarControl As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents ItemForPorcentajeProgreso As DevExpress.XtraLayout.LayoutControlItem

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.CRM_DS = New Global.ElraDor.CRM_DS()
        Me.CRMTareasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.LoadInfoWorker = New System.ComponentModel.BackgroundWorker()
        Me.IDTareaSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.ItemForIDTarea = New DevExpress.XtraLayout.LayoutControlItem()
        Me.IDProyectoSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.ItemForIDProyecto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FechaRegistroDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.ItemForFechaRegistro = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FechaInicioDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.ItemForFechaInicio = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FechaFinalDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.ItemForFechaFinal = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FechaRecordatorioDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.ItemForFechaRecordatorio = New DevExpress.XtraLayout.LayoutControlItem()
        Me.IDTipoTareaLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.ItemForIDTipoTarea = New DevExpress.XtraLayout.LayoutControlItem()
        Me.StatusLookup = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.PorcentajeProgresoTrackBarControl = New DevExpress.XtraEditors.TrackBarControl()
        Me.ItemForPorcentajeProgreso = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ObservacionesMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.ItemForObservaciones = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.BarButtonItem1, Me.BarButtonItem2, Me.Status})
        Me.RibbonControl.MaxItemId = 4
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Id = 1
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Id = 2
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'Status
        '
        Me.Status.Caption = "Status"
        Me.Status.Id = 3
        Me.Status.Name = "Status"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.Status)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'Status
        '
        Me.Status.Edit = Me.RepositoryItemProgressBar1
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Controls.Add(Me.IDTareaSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDProyectoSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaRegistroDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaInicioDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaFinalDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaRecordatorioDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDTipoTareaLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.StatusLookup)
        Me.DataLayoutControl1.Controls.Add(Me.PorcentajeProgresoTrackBarControl)
        Me.DataLayoutControl1.Controls.Add(Me.ObservacionesMemoEdit)
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup1
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForIDTarea, Me.ItemForIDProyecto, Me.ItemForFechaRegistro, Me.ItemForFechaInicio, Me.ItemForFechaFinal, Me.ItemForFechaRecordatorio, Me.ItemForIDTipoTarea, Me.LayoutControlItem1, Me.ItemForPorcentajeProgreso, Me.ItemForObservaciones})
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        '
        'IDTareaSpinEdit
        '
        Me.IDTareaSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CRMTareasBindingSource, "IdTarea", True))
        Me.IDTareaSpinEdit.Name = "IDTareaSpinEdit"
        '
        'ItemForIDTarea
        '
        Me.ItemForIDTarea.Control = Me.IDTareaSpinEdit
        Me.ItemForIDTarea.Location = New System.Drawing.Point(0, 0)
        Me.ItemForIDTarea.Name = "ItemForIDTarea"
        Me.ItemForIDTarea.Text = "IDTareaSpinEdit"
        '
        'IDProyectoSpinEdit
        '
        Me.IDProyectoSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CRMTareasBindingSource, "IdProyecto", True))
        Me.IDProyectoSpinEdit.Name = "IDProyectoSpinEdit"
        '
        'ItemForIDProyecto
        '
        Me.ItemForIDProyecto.Control = Me.IDProyectoSpinEdit
        Me.ItemForIDProyecto.Location = New System.Drawing.Point(0, 24)
        Me.ItemForIDProyecto.Name = "ItemForIDProyecto"
        Me.ItemForIDProyecto.Text = "IDProyectoSpinEdit"
        '
        'FechaRegistroDateEdit
        '
        Me.FechaRegistroDateEdit.Name = "FechaRegistroDateEdit"
        '
        'ItemForFechaRegistro
        '
        Me.ItemForFechaRegistro.Control = Me.FechaRegistroDateEdit
        Me.ItemForFechaRegistro.Location = New System.Drawing.Point(0, 48)
        Me.ItemForFechaRegistro.Name = "ItemForFechaRegistro"
        Me.ItemForFechaRegistro.Text = "FechaRegistroDateEdit"
        '
        'FechaInicioDateEdit
        '
        Me.FechaInicioDateEdit.Name = "FechaInicioDateEdit"
        '
        'ItemForFechaInicio
        '
        Me.ItemForFechaInicio.Control = Me.FechaInicioDateEdit
        Me.ItemForFechaInicio.Location = New System.Drawing.Point(0, 72)
        Me.ItemForFechaInicio.Name = "ItemForFechaInicio"
        Me.ItemForFechaInicio.Text = "FechaInicioDateEdit"
        '
        'FechaFinalDateEdit
        '
        Me.FechaFinalDateEdit.Name = "FechaFinalDateEdit"
        '
        'ItemForFechaFinal
        '
        Me.ItemForFechaFinal.Control = Me.FechaFinalDateEdit
        Me.ItemForFechaFinal.Location = New System.Drawing.Point(0, 96)
        Me.ItemForFechaFinal.Name = "ItemForFechaFinal"
        Me.ItemForFechaFinal.Text = "FechaFinalDateEdit"
        '
        'FechaRecordatorioDateEdit
        '
        Me.FechaRecordatorioDateEdit.Name = "FechaRecordatorioDateEdit"
        '
        'ItemForFechaRecordatorio
        '
        Me.ItemForFechaRecordatorio.Control = Me.FechaRecordatorioDateEdit
        Me.ItemForFechaRecordatorio.Location = New System.Drawing.Point(0, 120)
        Me.ItemForFechaRecordatorio.Name = "ItemForFechaRecordatorio"
        Me.ItemForFechaRecordatorio.Text = "FechaRecordatorioDateEdit"
        '
        'IDTipoTareaLookUpEdit
        '
        Me.IDTipoTareaLookUpEdit.Name = "IDTipoTareaLookUpEdit"
        '
        'ItemForIDTipoTarea
        '
        Me.ItemForIDTipoTarea.Control = Me.IDTipoTareaLookUpEdit
        Me.ItemForIDTipoTarea.Location = New System.Drawing.Point(0, 144)
        Me.ItemForIDTipoTarea.Name = "ItemForIDTipoTarea"
        Me.ItemForIDTipoTarea.Text = "IDTipoTareaLookUpEdit"
        '
        'StatusLookup
        '
        Me.StatusLookup.Name = "StatusLookup"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.StatusLookup
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 168)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Text = "StatusLookup"
        '
        'PorcentajeProgresoTrackBarControl
        '
        Me.PorcentajeProgresoTrackBarControl.Name = "PorcentajeProgresoTrackBarControl"
        '
        'ItemForPorcentajeProgreso
        '
        Me.ItemForPorcentajeProgreso.Control = Me.PorcentajeProgresoTrackBarControl
        Me.ItemForPorcentajeProgreso.Location = New System.Drawing.Point(0, 192)
        Me.ItemForPorcentajeProgreso.Name = "ItemForPorcentajeProgreso"
        Me.ItemForPorcentajeProgreso.Text = "PorcentajeProgresoTrackBarControl"
        '
        'ObservacionesMemoEdit
        '
        Me.ObservacionesMemoEdit.Name = "ObservacionesMemoEdit"
        '
        'ItemForObservaciones
        '
        Me.ItemForObservaciones.Control = Me.ObservacionesMemoEdit
        Me.ItemForObservaciones.Location = New System.Drawing.Point(0, 216)
        Me.ItemForObservaciones.Name = "ItemForObservaciones"
        Me.ItemForObservaciones.Text = "ObservacionesMemoEdit"
        '
        'CRMTareasBindingSource
        '
        Me.CRMTareasBindingSource.DataMember = "CRM_Tareas"
        Me.CRMTareasBindingSource.DataSource = Me.CRM_DS
        '
        'CRM_DS
        '
        Me.CRM_DS.DataSetName = "CRM_DS"
        '
        'LoadInfoWorker
        '
        Me.LoadInfoWorker.WorkerReportsProgress = True
        '
        'TaskForm
        '
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.DataLayoutControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "TaskForm"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "TaskForm"
        Me.ResumeLayout(False)
    End Sub

End Class
End Namespace
