Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AccountLedgerForm2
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
    Friend WithEvents TELLAZA As ElraDor.TELLAZA
    Friend WithEvents CUENTAS2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents TreeList1 As DevExpress.XtraTreeList.TreeList
    Friend WithEvents colEjer1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNombreCuenta1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colGrupo1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldoInicialdeSubcuenta As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colReg1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNivel1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDebe1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHaber1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDebe2 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHaber2 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDebe3 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHaber3 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDebe4 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHaber4 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDebe5 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHaber5 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDebe6 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHaber6 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDebe7 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHaber7 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDebe8 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHaber8 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDebe9 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHaber9 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDebe10 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHaber10 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDebe111 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHaber111 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDebe12 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHaber12 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCódigo1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents col_USUARIO As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents col_FMOD As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colFechaAlta As DevExpress.XtraTreeList.Columns.TreeListColumn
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
    Friend WithEvents colAnual As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colExtAnual As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNumDep As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNumSuc1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo21 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo31 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSubcuentaNumero As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldo1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldo2 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldo3 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldo4 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldo5 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldo6 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldo7 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldo8 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldo9 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldo10 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldo111 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSaldo12 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDeudora1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colClasificacion11 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colClasificacion21 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colMostrarEstadoFinanciero1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colPromedioAnual As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo41 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo51 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo61 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo71 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo81 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo91 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colCodigo101 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colSubcuenta2 As DevExpress.XtraTreeList.Columns.TreeListColumn
End Class
End Namespace
