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
End Class
End Namespace
