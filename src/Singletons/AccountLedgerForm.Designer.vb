Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AccountLedgerForm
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
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TELLAZA As ElraDor.TELLAZA
    Friend WithEvents CUENTAS2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CUENTAS2TableAdapter As SelectTableAdapter
    Friend WithEvents colSubcuenta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEjer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreCuenta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldoInicialdeSubcuenta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNivel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumSuc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebe1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaber1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebe2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaber2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebe3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaber3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebe4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaber4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebe5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaber5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebe6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaber6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebe7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaber7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebe8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaber8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebe9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaber9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebe10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaber10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebe11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaber11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDebe12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHaber12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCódigo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_USUARIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_FMOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaAlta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPer1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPer2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPer3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPer4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPer5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPer6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPer7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPer8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPer9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPer10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPer11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPer12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExt1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExt2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExt3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExt4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExt5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExt6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExt7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExt8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExt9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExt10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExt11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExt12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAnual As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExtAnual As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumDep As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumSuc1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigo2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodigo3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubcuentaNumero As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldo12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDeudora As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClasificacion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClasificacion2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMostrarEstadoFinanciero As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
