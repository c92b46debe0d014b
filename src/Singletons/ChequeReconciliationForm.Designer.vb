Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ChequeReconciliationForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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
    Friend WithEvents Desde As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents Hasta As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewCHEQUES As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewMovBancos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewConciliados As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TELLAZA As ElraDor.TELLAZA
    Friend WithEvents CHEQUESBindingSource As Windows.Forms.BindingSource
    Friend WithEvents colIDCheque As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumSuc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBeneficiario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCuentaBancaria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumeroCheque As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaAutorizado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaFirmado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCategoria1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCategoria2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colConcepto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoCambio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMoneda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPolNum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaCobrado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNoContabilizado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colU_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumeroChequeInt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMetodoPago As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParcialidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTemp_IDDocs As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAutorizadoPor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFirmadoPor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrint As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSeleccionadoX As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBancoDestino As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCuentaBancariaDestino As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDChequeConcentradora As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDDocumentoBach As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImporteDepositar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTC_Nombre As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTC_Banco As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTC_Numero As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTC_CCV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTC_PlazoMSI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTC_Telefono As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTC_IdentificacionCli As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CHEQUESConciliacionBindingSource As Windows.Forms.BindingSource
    Friend WithEvents colReferenciaBanco As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCargo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAbono As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCuentaBancaria1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComentario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CHEQUESConciliadosBindingSource As Windows.Forms.BindingSource
    Friend WithEvents colIDConciliacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCheque1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReferenciaBanco1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem3 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BancosBindingSource As Windows.Forms.BindingSource
    Friend WithEvents colSaldoFinal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSaldoInicial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents Desde2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents Hasta2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem

    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colClasificacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colNombreMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreSucursal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
