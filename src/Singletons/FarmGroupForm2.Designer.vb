Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FarmGroupForm2
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Descartar invalidaciones de formularios para limpiar la lista de componentes
    <System.Diagnostics.DebuggerNonUserCode()>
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

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DSFarm As Global.ElraDor.DSFarm
    Friend WithEvents FARMGruposBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDLinea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDSal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDForma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDGramaje As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDGobernador As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClaveGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComentario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTerapias As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTerapidasIndicaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTerapiasDosificacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTerapiasContraindicaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents PrecioPublico As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDGrupoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ClaveGrupoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NombreGrupoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EstadoComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComentarioMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents TerapiasMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents TerapidasIndicacionesMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents TerapiasDosificacionMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents TerapiasContraindicacionesMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForTerapiasContraindicaciones As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDGrupo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNombreGrupo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForClaveGrupo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTerapias As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTerapidasIndicaciones As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTerapiasDosificacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForComentario As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEstado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDAsignacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProducto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colPrecioPublico As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FARMGruposProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colPatente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents HasExistencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbicacion As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
