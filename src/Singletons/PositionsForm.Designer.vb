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
