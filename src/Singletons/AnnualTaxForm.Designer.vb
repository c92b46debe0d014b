Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AnnualTaxForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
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
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SYSAVIA_RRHH2 As ElraDor.SYSAVIA_RRHH2
    Friend WithEvents RRHHDecAnualBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colEjercicio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDEmpleado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISRGravado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISRExento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDesde As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHasta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubsidioCorrespondido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubsidioOtorgado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISRRetenido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIMSSRetenido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCalculaISR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISR_LimInf As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISR_Porc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISR_CuotaFija As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISRCalculadoAnual As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Final As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RRHHPrestacionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colExentaISR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExentaIMSS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDeduccion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIntegraSalario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassSistema As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMostrar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDEmpresa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrestacionBase As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreCorto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassDIM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombrePrestacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDPrestacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents colClassDIMExento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageCategory1 As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents colResultado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldoPorAplicar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldoPorRetener As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldoFavorEjerAntAplicado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImportePercepciones As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
