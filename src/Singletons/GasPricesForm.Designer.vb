Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GasPricesForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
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
    Friend WithEvents GasDS As ElraDor.GasDS
    Friend WithEvents GASPreciosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDPrecio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumSuc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioMagna As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioPremium As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioDiesel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIEPSMagna As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIEPSDiesel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIEPSPremium As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProductoMagna As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProductoPremium As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProductoDiesel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents SucursalesBindingSource As System.Windows.Forms.BindingSource
End Class
End Namespace
