Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomerForm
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
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents ClientesBindingSource As System.Windows.Forms.BindingSource

    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents IDClienteSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents NExteriorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NInteriorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CodPostalTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CiudadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EstadoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PaisTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ColoniaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ReferenciaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RFCTextEdit As DevExpress.XtraEditors.TextEdit

    Friend WithEvents TelefonoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DescuentoDefaultSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SubcuentaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ResidenciaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NacionalidadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MunicipioTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SaldoInicialSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents FechaSaldoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents NombreClienteTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CalleTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents emailTextEdit As DevExpress.XtraEditors.TextEdit

    Friend WithEvents IDFiscalTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LimiteCreditoSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GrupoComercialTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PorcGanaciaSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Categoria1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NValor1SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents PassTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ContactoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Clabe1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Clabe2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SeleccionadoCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ResultadoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CuentaClienteTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CuentaProveedorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CuentaOtrosTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Valor1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Valor2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Valor3TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Valor4TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Valor5TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NValor2SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents NValor3SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents NValor4SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents NValor5SpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Fecha1DateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Fecha2DateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Fecha3DateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents BValor1CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BValor2CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BValor3CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BValor4CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BValor5CheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Valor6TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Valor7TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Valor8TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Valor9TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Valor10TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Valor11TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Valor12TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Valor13TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Valor14TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Valor15TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Valor16TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Valor17TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Valor18TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Valor19TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Valor20TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PF_NombreTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PF_ApellidoPaternoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PF_ApellidoMaternoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DiasCreditoSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents TipoLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PrecioListaComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TipoTerceroLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ItemForValor19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForValor20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFecha2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFecha3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBValor2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBValor3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBValor4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBValor5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForResidencia As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDFiscal As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPorcGanacia As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCategoria1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPass As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSubcuenta As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSeleccionado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForResultado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents item0 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDCliente As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNombreCliente As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPF_ApellidoMaterno As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPF_ApellidoPaterno As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPF_Nombre As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTipo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTipoTercero As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents item2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForFecha1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForValor16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForValor15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents item1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForCalle As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNExterior As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNInterior As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForMunicipio As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCodPostal As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForColonia As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCiudad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEstado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPais As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForReferencia As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNacionalidad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DatosBancoGroup As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForBanco1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForClabe1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBanco2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForClabe2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents item5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForValor2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForValor3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForGrupoComercial As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForValor1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents item6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForLimiteCredito As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaSaldo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSaldoInicial As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDescuentoDefault As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForPrecioLista As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDiasCredito As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents item10 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForCuentaCliente As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCuentaProveedor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCuentaOtros As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents item7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForValor4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForValor5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForValor6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForValor7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForValor8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForValor9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForValor10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForValor11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForValor12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents item9 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForValor17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForValor18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents item8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForValor13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForValor14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBValor1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNValor3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForRFC As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents item3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForTelefono As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForContacto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForemail As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ItemForRegimenFiscalReceptor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents RegimenFiscalReceptorLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents DiasEntregaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForDiasEntrega As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Banco_MontoMaximoPagoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Banco_MonedaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Banco_AliasTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Banco_RespuestaOperacionTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Banco_CIETextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Banco_CIE_ReferenciaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForBanco_MontoMaximoPago As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBanco_Moneda As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBanco_Alias As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBanco_CIE As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBanco_RespuestaOperacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForBanco_CIE_Referencia As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Banco_CIE_ConceptoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForBanco_CIE_Concepto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Banco1LookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Banco2LookUpEdit As DevExpress.XtraEditors.LookUpEdit
End Class
End Namespace
