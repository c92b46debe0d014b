Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AuditoriaForm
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

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Auditoria_DS As ElraDor.Auditoria_DS
    Friend WithEvents AUDITORIAMuestrasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IDAuditoriaSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents FechaRevisadoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDAuditoria As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaRevisado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AUDITORIAPruebasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDAuditoriaPrueba As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDAuditoria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombrePrueba As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMRUEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMRUEdit
    Friend WithEvents colResultadoPrueba As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colFechaRegistro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaPrueba As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colArchivoBytes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoPrueba As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colIDUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDUserValidado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaProgramada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents AUDITORIATiposPruebaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemRadioGroup1 As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
