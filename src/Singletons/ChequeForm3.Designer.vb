Imports DevExpress.Utils

Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial NotInheritable Class ChequeForm3
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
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
    Friend WithEvents ListadoPagosBindingSource As System.Windows.Forms.BindingSource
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
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Temp_IDDocsTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NoContabilizadoCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents U_IDTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MetodoPagoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ParcialidadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CreatedByTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CreatedTimeDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents AutorizadoPorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FirmadoPorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BancoDestinoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CuentaBancariaDestinoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDChequeConcentradoraSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents IDDocumentoBachTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents U_IDDocumentoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TC_NombreTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TC_NumeroTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TC_CCVTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TC_PlazoMSISpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents TC_TelefonoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TC_IdentificacionCliTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Valor1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Valor6TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NValor3SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents NValor4SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents NValor5SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents BValor1CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BValor2CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BValor3CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForTemp_IDDocs As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNoContabilizado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForU_ID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForMetodoPago As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForParcialidad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCreatedBy As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCreatedTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAutorizadoPor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFirmadoPor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBancoDestino As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCuentaBancariaDestino As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDChequeConcentradora As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDDocumentoBach As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForU_IDDocumento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTC_Nombre As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTC_Banco As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTC_Numero As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForTC_CCV As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTC_PlazoMSI As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTC_Telefono As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTC_IdentificacionCli As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForValor1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForValor6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBValor1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBValor2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBValor3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Categoria1ComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents TC_BancoComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents UUIDSATTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SelloSATTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaTimbradoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents CertificadoSATTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SelloTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CadenaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup9 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForUUIDSAT As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSelloSAT As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaTimbrado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCertificadoSAT As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSello As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCadena As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup10 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDCheque As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCuentaBancaria As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumeroCheque As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colImporte As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents LayoutControlGroup11 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup12 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents SPEI_CadenaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SPEI_CertificadoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SPEI_SelloPagoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SPEI_TipoCadenaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SPEI_ClaveRastreoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForSPEI_TipoCadena As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSPEI_Cadena As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSPEI_Certificado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSPEI_SelloPago As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSPEI_ClaveRastreo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Valor2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup13 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForValor2 As DevExpress.XtraLayout.LayoutControlItem
End Class
End Namespace
