Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChequeForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents CHEQUESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents IDChequeTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ImporteCalcEdit As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents BeneficiarioTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CuentaBancariaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TipoMovimientoLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents NumeroChequeTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDDocumentoSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents FechaAutorizadoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaFirmadoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Categoria2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Fecha1DateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Fecha2DateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents NValor1SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents NValor2SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents FechaCobradoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ConceptoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EstadoRadioGroup As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents TipoCambioTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MonedaComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents PolNumTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForIDDocumento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaAutorizado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaFirmado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCategoria1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCategoria2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFecha1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFecha2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaCobrado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDCheque As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFecha As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNumSuc As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForImporte As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBeneficiario As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCuentaBancaria As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTipoMovimiento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNumeroCheque As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForConcepto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEstado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTipoCambio As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForMoneda As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPolNum As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ListadoPagosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colImporte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCheque As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCuentaBancaria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumeroCheque As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NumSucTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CargaAsync As System.ComponentModel.BackgroundWorker
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents TiposMovimientoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BancosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Categoria1ComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Temp_IDDocsTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NoContabilizadoCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents U_IDTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MetodoPagoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ParcialidadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CreatedByTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CreatedTimeDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents AutorizadoPorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FirmadoPorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForTemp_IDDocs As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNoContabilizado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForU_ID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForMetodoPago As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForParcialidad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCreatedBy As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCreatedTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAutorizadoPor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFirmadoPor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents CuentaBancariaDestinoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BancoDestinoComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ItemForBancoDestino As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCuentaBancariaDestino As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TotalComprobanciones As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents UUIDSATTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaTimbradoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ItemForUUIDSAT As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaTimbrado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup9 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
