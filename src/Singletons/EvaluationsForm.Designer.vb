Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class EvaluationsForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Compras_ReportesDS As ElraDor.Compras_ReportesDS
    Friend WithEvents ClientesEvaluacionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDEvaluacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoEvaluacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaEvaluacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVersion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colBValor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEvaluadoPor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ISOFechaLbl As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ISOControlLbl As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ISORevisionLbl As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents colNValor11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor20 As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
