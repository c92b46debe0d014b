Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AccountTreeForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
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
    Friend WithEvents TreeList1 As DevExpress.XtraTreeList.TreeList
    Friend WithEvents colEjer As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSubcuenta1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNombreCuenta As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colReg As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNivel As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCódigo1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colNumDep As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNumSuc1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo2 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colCodigo3 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colAnual As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer2 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer3 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer4 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer5 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer6 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer7 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer8 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer9 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer10 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer11 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPer12 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExtAnual As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt2 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt3 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt4 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt5 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt6 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt7 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt8 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt9 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt10 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt11 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExt12 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents CUENTAS2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SYSAVIA As ElraDor.TELLAZA
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarCheckItem1 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SYSAVIA1 As ElraDor.MbDataSet
    Friend WithEvents Catalogos1BindingSource As System.Windows.Forms.BindingSource
End Class
End Namespace
