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

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.SYSAVIA = New ElraDor.MbDataSet()
        Me.ClientesBindingSource = New System.Windows.Forms.BindingSource()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.IDClienteSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.NExteriorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NInteriorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CodPostalTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CiudadTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.EstadoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PaisTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ColoniaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ReferenciaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.RFCTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TelefonoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DescuentoDefaultSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.SubcuentaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ResidenciaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NacionalidadTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.MunicipioTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SaldoInicialSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.FechaSaldoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.NombreClienteTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CalleTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.emailTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IDFiscalTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LimiteCreditoSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.GrupoComercialTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PorcGanaciaSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.Categoria1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NValor1SpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.PassTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ContactoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Clabe1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Clabe2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SeleccionadoCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.ResultadoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CuentaClienteTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CuentaProveedorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CuentaOtrosTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Valor1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Valor2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Valor3TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Valor4TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Valor5TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NValor2SpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.NValor3SpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.NValor4SpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.NValor5SpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.Fecha1DateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.Fecha2DateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.Fecha3DateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.BValor1CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.BValor2CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.BValor3CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.BValor4CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.BValor5CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.Valor6TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Valor7TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Valor8TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Valor9TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Valor10TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Valor11TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Valor12TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Valor13TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Valor14TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Valor15TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Valor16TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Valor17TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Valor18TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Valor19TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Valor20TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PF_NombreTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PF_ApellidoPaternoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PF_ApellidoMaternoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DiasCreditoSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.TipoLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.PrecioListaComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TipoTerceroLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.ItemForValor19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForValor20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFecha2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFecha3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForBValor2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForBValor3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForBValor4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForBValor5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForResidencia = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDFiscal = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPorcGanacia = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCategoria1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNValor1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPass = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSubcuenta = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSeleccionado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForResultado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNValor5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.item0 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForIDCliente = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNombreCliente = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPF_ApellidoMaterno = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPF_ApellidoPaterno = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPF_Nombre = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTipo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTipoTercero = New DevExpress.XtraLayout.LayoutControlItem()
        Me.item2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForFecha1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForValor16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForValor15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.item1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForCalle = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNExterior = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNInterior = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForMunicipio = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCodPostal = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForColonia = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCiudad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEstado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPais = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForReferencia = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNacionalidad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DatosBancoGroup = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForBanco1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForClabe1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForBanco2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForClabe2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.item5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForValor2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForValor3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNValor2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForGrupoComercial = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForValor1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.item6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForLimiteCredito = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaSaldo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSaldoInicial = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDescuentoDefault = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForPrecioLista = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDiasCredito = New DevExpress.XtraLayout.LayoutControlItem()
        Me.item10 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForCuentaCliente = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCuentaProveedor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCuentaOtros = New DevExpress.XtraLayout.LayoutControlItem()
        Me.item7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForValor4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForValor5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForValor6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForValor7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForValor8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForValor9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForValor10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForValor11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForValor12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.item9 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForValor17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForValor18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.item8 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForValor13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForValor14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForBValor1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNValor4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNValor3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForRFC = New DevExpress.XtraLayout.LayoutControlItem()
        Me.item3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForTelefono = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForContacto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForemail = New DevExpress.XtraLayout.LayoutControlItem()
        Me.Status = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.ItemForRegimenFiscalReceptor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.RegimenFiscalReceptorLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.DiasEntregaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForDiasEntrega = New DevExpress.XtraLayout.LayoutControlItem()
        Me.Banco_MontoMaximoPagoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Banco_MonedaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Banco_AliasTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Banco_RespuestaOperacionTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Banco_CIETextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Banco_CIE_ReferenciaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForBanco_MontoMaximoPago = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForBanco_Moneda = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForBanco_Alias = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForBanco_CIE = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForBanco_RespuestaOperacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForBanco_CIE_Referencia = New DevExpress.XtraLayout.LayoutControlItem()
        Me.Banco_CIE_ConceptoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForBanco_CIE_Concepto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.Banco1LookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.Banco2LookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.SuspendLayout()
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'Status
        '
        Me.Status.Caption = "Status"
        Me.Status.Name = "Status"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.Status, Me.BarButtonItem2})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.Status)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'ClientesBindingSource
        '
        Me.ClientesBindingSource.DataMember = "Clientes"
        Me.ClientesBindingSource.DataSource = Me.SYSAVIA
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LookUpEdit1.Name = "LookUpEdit1"
        '
        'IDClienteSpinEdit
        '
        Me.IDClienteSpinEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.IDClienteSpinEdit.Name = "IDClienteSpinEdit"
        '
        'NExteriorTextEdit
        '
        Me.NExteriorTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.NExteriorTextEdit.Name = "NExteriorTextEdit"
        '
        'NInteriorTextEdit
        '
        Me.NInteriorTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.NInteriorTextEdit.Name = "NInteriorTextEdit"
        '
        'CodPostalTextEdit
        '
        Me.CodPostalTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.CodPostalTextEdit.Name = "CodPostalTextEdit"
        '
        'CiudadTextEdit
        '
        Me.CiudadTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.CiudadTextEdit.Name = "CiudadTextEdit"
        '
        'EstadoTextEdit
        '
        Me.EstadoTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.EstadoTextEdit.Name = "EstadoTextEdit"
        '
        'PaisTextEdit
        '
        Me.PaisTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.PaisTextEdit.Name = "PaisTextEdit"
        '
        'ColoniaTextEdit
        '
        Me.ColoniaTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.ColoniaTextEdit.Name = "ColoniaTextEdit"
        '
        'ReferenciaTextEdit
        '
        Me.ReferenciaTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.ReferenciaTextEdit.Name = "ReferenciaTextEdit"
        '
        'RFCTextEdit
        '
        Me.RFCTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.RFCTextEdit.Name = "RFCTextEdit"
        '
        'TelefonoTextEdit
        '
        Me.TelefonoTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.TelefonoTextEdit.Name = "TelefonoTextEdit"
        '
        'DescuentoDefaultSpinEdit
        '
        Me.DescuentoDefaultSpinEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.DescuentoDefaultSpinEdit.Name = "DescuentoDefaultSpinEdit"
        '
        'SubcuentaTextEdit
        '
        Me.SubcuentaTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.SubcuentaTextEdit.Name = "SubcuentaTextEdit"
        '
        'ResidenciaTextEdit
        '
        Me.ResidenciaTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.ResidenciaTextEdit.Name = "ResidenciaTextEdit"
        '
        'NacionalidadTextEdit
        '
        Me.NacionalidadTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.NacionalidadTextEdit.Name = "NacionalidadTextEdit"
        '
        'MunicipioTextEdit
        '
        Me.MunicipioTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.MunicipioTextEdit.Name = "MunicipioTextEdit"
        '
        'SaldoInicialSpinEdit
        '
        Me.SaldoInicialSpinEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.SaldoInicialSpinEdit.Name = "SaldoInicialSpinEdit"
        '
        'FechaSaldoDateEdit
        '
        Me.FechaSaldoDateEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.FechaSaldoDateEdit.Name = "FechaSaldoDateEdit"
        '
        'NombreClienteTextEdit
        '
        Me.NombreClienteTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.NombreClienteTextEdit.Name = "NombreClienteTextEdit"
        '
        'CalleTextEdit
        '
        Me.CalleTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.CalleTextEdit.Name = "CalleTextEdit"
        '
        'emailTextEdit
        '
        Me.emailTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.emailTextEdit.Name = "emailTextEdit"
        '
        'IDFiscalTextEdit
        '
        Me.IDFiscalTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.IDFiscalTextEdit.Name = "IDFiscalTextEdit"
        '
        'LimiteCreditoSpinEdit
        '
        Me.LimiteCreditoSpinEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.LimiteCreditoSpinEdit.Name = "LimiteCreditoSpinEdit"
        '
        'GrupoComercialTextEdit
        '
        Me.GrupoComercialTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.GrupoComercialTextEdit.Name = "GrupoComercialTextEdit"
        '
        'PorcGanaciaSpinEdit
        '
        Me.PorcGanaciaSpinEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.PorcGanaciaSpinEdit.Name = "PorcGanaciaSpinEdit"
        '
        'Categoria1TextEdit
        '
        Me.Categoria1TextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Categoria1TextEdit.Name = "Categoria1TextEdit"
        '
        'NValor1SpinEdit
        '
        Me.NValor1SpinEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.NValor1SpinEdit.Name = "NValor1SpinEdit"
        '
        'PassTextEdit
        '
        Me.PassTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.PassTextEdit.Name = "PassTextEdit"
        '
        'ContactoTextEdit
        '
        Me.ContactoTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.ContactoTextEdit.Name = "ContactoTextEdit"
        '
        'Clabe1TextEdit
        '
        Me.Clabe1TextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Clabe1TextEdit.Name = "Clabe1TextEdit"
        '
        'Clabe2TextEdit
        '
        Me.Clabe2TextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Clabe2TextEdit.Name = "Clabe2TextEdit"
        '
        'SeleccionadoCheckEdit
        '
        Me.SeleccionadoCheckEdit.Text = "SeleccionadoCheckEdit"
        Me.SeleccionadoCheckEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.SeleccionadoCheckEdit.Name = "SeleccionadoCheckEdit"
        '
        'ResultadoTextEdit
        '
        Me.ResultadoTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.ResultadoTextEdit.Name = "ResultadoTextEdit"
        '
        'CuentaClienteTextEdit
        '
        Me.CuentaClienteTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.CuentaClienteTextEdit.Name = "CuentaClienteTextEdit"
        '
        'CuentaProveedorTextEdit
        '
        Me.CuentaProveedorTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.CuentaProveedorTextEdit.Name = "CuentaProveedorTextEdit"
        '
        'CuentaOtrosTextEdit
        '
        Me.CuentaOtrosTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.CuentaOtrosTextEdit.Name = "CuentaOtrosTextEdit"
        '
        'Valor1TextEdit
        '
        Me.Valor1TextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Valor1TextEdit.Name = "Valor1TextEdit"
        '
        'Valor2TextEdit
        '
        Me.Valor2TextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Valor2TextEdit.Name = "Valor2TextEdit"
        '
        'Valor3TextEdit
        '
        Me.Valor3TextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Valor3TextEdit.Name = "Valor3TextEdit"
        '
        'Valor4TextEdit
        '
        Me.Valor4TextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Valor4TextEdit.Name = "Valor4TextEdit"
        '
        'Valor5TextEdit
        '
        Me.Valor5TextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Valor5TextEdit.Name = "Valor5TextEdit"
        '
        'NValor2SpinEdit
        '
        Me.NValor2SpinEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.NValor2SpinEdit.Name = "NValor2SpinEdit"
        '
        'NValor3SpinEdit
        '
        Me.NValor3SpinEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.NValor3SpinEdit.Name = "NValor3SpinEdit"
        '
        'NValor4SpinEdit
        '
        Me.NValor4SpinEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.NValor4SpinEdit.Name = "NValor4SpinEdit"
        '
        'NValor5SpinEdit
        '
        Me.NValor5SpinEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.NValor5SpinEdit.Name = "NValor5SpinEdit"
        '
        'Fecha1DateEdit
        '
        Me.Fecha1DateEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Fecha1DateEdit.Name = "Fecha1DateEdit"
        '
        'Fecha2DateEdit
        '
        Me.Fecha2DateEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Fecha2DateEdit.Name = "Fecha2DateEdit"
        '
        'Fecha3DateEdit
        '
        Me.Fecha3DateEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Fecha3DateEdit.Name = "Fecha3DateEdit"
        '
        'BValor1CheckEdit
        '
        Me.BValor1CheckEdit.Text = "BValor1CheckEdit"
        Me.BValor1CheckEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.BValor1CheckEdit.Name = "BValor1CheckEdit"
        '
        'BValor2CheckEdit
        '
        Me.BValor2CheckEdit.Text = "BValor2CheckEdit"
        Me.BValor2CheckEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.BValor2CheckEdit.Name = "BValor2CheckEdit"
        '
        'BValor3CheckEdit
        '
        Me.BValor3CheckEdit.Text = "BValor3CheckEdit"
        Me.BValor3CheckEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.BValor3CheckEdit.Name = "BValor3CheckEdit"
        '
        'BValor4CheckEdit
        '
        Me.BValor4CheckEdit.Text = "BValor4CheckEdit"
        Me.BValor4CheckEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.BValor4CheckEdit.Name = "BValor4CheckEdit"
        '
        'BValor5CheckEdit
        '
        Me.BValor5CheckEdit.Text = "BValor5CheckEdit"
        Me.BValor5CheckEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.BValor5CheckEdit.Name = "BValor5CheckEdit"
        '
        'Valor6TextEdit
        '
        Me.Valor6TextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Valor6TextEdit.Name = "Valor6TextEdit"
        '
        'Valor7TextEdit
        '
        Me.Valor7TextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Valor7TextEdit.Name = "Valor7TextEdit"
        '
        'Valor8TextEdit
        '
        Me.Valor8TextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Valor8TextEdit.Name = "Valor8TextEdit"
        '
        'Valor9TextEdit
        '
        Me.Valor9TextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Valor9TextEdit.Name = "Valor9TextEdit"
        '
        'Valor10TextEdit
        '
        Me.Valor10TextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Valor10TextEdit.Name = "Valor10TextEdit"
        '
        'Valor11TextEdit
        '
        Me.Valor11TextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Valor11TextEdit.Name = "Valor11TextEdit"
        '
        'Valor12TextEdit
        '
        Me.Valor12TextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Valor12TextEdit.Name = "Valor12TextEdit"
        '
        'Valor13TextEdit
        '
        Me.Valor13TextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Valor13TextEdit.Name = "Valor13TextEdit"
        '
        'Valor14TextEdit
        '
        Me.Valor14TextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Valor14TextEdit.Name = "Valor14TextEdit"
        '
        'Valor15TextEdit
        '
        Me.Valor15TextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Valor15TextEdit.Name = "Valor15TextEdit"
        '
        'Valor16TextEdit
        '
        Me.Valor16TextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Valor16TextEdit.Name = "Valor16TextEdit"
        '
        'Valor17TextEdit
        '
        Me.Valor17TextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Valor17TextEdit.Name = "Valor17TextEdit"
        '
        'Valor18TextEdit
        '
        Me.Valor18TextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Valor18TextEdit.Name = "Valor18TextEdit"
        '
        'Valor19TextEdit
        '
        Me.Valor19TextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Valor19TextEdit.Name = "Valor19TextEdit"
        '
        'Valor20TextEdit
        '
        Me.Valor20TextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Valor20TextEdit.Name = "Valor20TextEdit"
        '
        'PF_NombreTextEdit
        '
        Me.PF_NombreTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.PF_NombreTextEdit.Name = "PF_NombreTextEdit"
        '
        'PF_ApellidoPaternoTextEdit
        '
        Me.PF_ApellidoPaternoTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.PF_ApellidoPaternoTextEdit.Name = "PF_ApellidoPaternoTextEdit"
        '
        'PF_ApellidoMaternoTextEdit
        '
        Me.PF_ApellidoMaternoTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.PF_ApellidoMaternoTextEdit.Name = "PF_ApellidoMaternoTextEdit"
        '
        'DiasCreditoSpinEdit
        '
        Me.DiasCreditoSpinEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.DiasCreditoSpinEdit.Name = "DiasCreditoSpinEdit"
        '
        'TipoLookUpEdit
        '
        Me.TipoLookUpEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.TipoLookUpEdit.Name = "TipoLookUpEdit"
        '
        'PrecioListaComboBoxEdit
        '
        Me.PrecioListaComboBoxEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.PrecioListaComboBoxEdit.Name = "PrecioListaComboBoxEdit"
        '
        'TipoTerceroLookUpEdit
        '
        Me.TipoTerceroLookUpEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.TipoTerceroLookUpEdit.Name = "TipoTerceroLookUpEdit"
        '
        'RegimenFiscalReceptorLookUpEdit
        '
        Me.RegimenFiscalReceptorLookUpEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.RegimenFiscalReceptorLookUpEdit.Name = "RegimenFiscalReceptorLookUpEdit"
        '
        'DiasEntregaTextEdit
        '
        Me.DiasEntregaTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.DiasEntregaTextEdit.Name = "DiasEntregaTextEdit"
        '
        'Banco_MontoMaximoPagoTextEdit
        '
        Me.Banco_MontoMaximoPagoTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Banco_MontoMaximoPagoTextEdit.Name = "Banco_MontoMaximoPagoTextEdit"
        '
        'Banco_MonedaTextEdit
        '
        Me.Banco_MonedaTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Banco_MonedaTextEdit.Name = "Banco_MonedaTextEdit"
        '
        'Banco_AliasTextEdit
        '
        Me.Banco_AliasTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Banco_AliasTextEdit.Name = "Banco_AliasTextEdit"
        '
        'Banco_RespuestaOperacionTextEdit
        '
        Me.Banco_RespuestaOperacionTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Banco_RespuestaOperacionTextEdit.Name = "Banco_RespuestaOperacionTextEdit"
        '
        'Banco_CIETextEdit
        '
        Me.Banco_CIETextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Banco_CIETextEdit.Name = "Banco_CIETextEdit"
        '
        'Banco_CIE_ReferenciaTextEdit
        '
        Me.Banco_CIE_ReferenciaTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Banco_CIE_ReferenciaTextEdit.Name = "Banco_CIE_ReferenciaTextEdit"
        '
        'Banco_CIE_ConceptoTextEdit
        '
        Me.Banco_CIE_ConceptoTextEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Banco_CIE_ConceptoTextEdit.Name = "Banco_CIE_ConceptoTextEdit"
        '
        'Banco1LookUpEdit
        '
        Me.Banco1LookUpEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Banco1LookUpEdit.Name = "Banco1LookUpEdit"
        '
        'Banco2LookUpEdit
        '
        Me.Banco2LookUpEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.Banco2LookUpEdit.Name = "Banco2LookUpEdit"
        Me.DataLayoutControl1.Controls.Add(Me.LookUpEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.IDClienteSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NExteriorTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NInteriorTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CodPostalTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CiudadTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.EstadoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PaisTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ColoniaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ReferenciaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RFCTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TelefonoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.DescuentoDefaultSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SubcuentaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ResidenciaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NacionalidadTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.MunicipioTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SaldoInicialSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaSaldoDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NombreClienteTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CalleTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.emailTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDFiscalTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.LimiteCreditoSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.GrupoComercialTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PorcGanaciaSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Categoria1TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NValor1SpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PassTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ContactoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Clabe1TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Clabe2TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SeleccionadoCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ResultadoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CuentaClienteTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CuentaProveedorTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CuentaOtrosTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Valor1TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Valor2TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Valor3TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Valor4TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Valor5TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NValor2SpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NValor3SpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NValor4SpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NValor5SpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Fecha1DateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Fecha2DateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Fecha3DateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.BValor1CheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.BValor2CheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.BValor3CheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.BValor4CheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.BValor5CheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Valor6TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Valor7TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Valor8TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Valor9TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Valor10TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Valor11TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Valor12TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Valor13TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Valor14TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Valor15TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Valor16TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Valor17TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Valor18TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Valor19TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Valor20TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PF_NombreTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PF_ApellidoPaternoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PF_ApellidoMaternoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.DiasCreditoSpinEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TipoLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PrecioListaComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TipoTerceroLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.RegimenFiscalReceptorLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.DiasEntregaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Banco_MontoMaximoPagoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Banco_MonedaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Banco_AliasTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Banco_RespuestaOperacionTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Banco_CIETextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Banco_CIE_ReferenciaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Banco_CIE_ConceptoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Banco1LookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Banco2LookUpEdit)
        Me.IDClienteSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "IDCliente", True))
        Me.NExteriorTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "NExterior", True))
        Me.NInteriorTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "NInterior", True))
        Me.CodPostalTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "CodPostal", True))
        Me.CiudadTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Ciudad", True))
        Me.EstadoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Estado", True))
        Me.PaisTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Pais", True))
        Me.ColoniaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Colonia", True))
        Me.ReferenciaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Referencia", True))
        Me.RFCTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "RFC", True))
        Me.TelefonoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Telefono", True))
        Me.DescuentoDefaultSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "DescuentoDefault", True))
        Me.SubcuentaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Subcuenta", True))
        Me.ResidenciaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Residencia", True))
        Me.NacionalidadTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Nacionalidad", True))
        Me.MunicipioTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Municipio", True))
        Me.FechaSaldoDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "FechaSaldo", True))
        Me.NombreClienteTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "NombreCliente", True))
        Me.CalleTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Calle", True))
        Me.emailTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "email", True))
        Me.IDFiscalTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "IDFiscal", True))
        Me.LimiteCreditoSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "LimiteCredito", True))
        Me.GrupoComercialTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "GrupoComercial", True))
        Me.PorcGanaciaSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "PorcGanacia", True))
        Me.Categoria1TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Categoria1", True))
        Me.NValor1SpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "NValor1", True))
        Me.PassTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Pass", True))
        Me.ContactoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Contacto", True))
        Me.Clabe1TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Clabe1", True))
        Me.Clabe2TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Clabe2", True))
        Me.SeleccionadoCheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Seleccionado", True))
        Me.ResultadoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Resultado", True))
        Me.CuentaClienteTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "CuentaCliente", True))
        Me.CuentaProveedorTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "CuentaProveedor", True))
        Me.CuentaOtrosTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "CuentaOtros", True))
        Me.Valor1TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Valor1", True))
        Me.Valor2TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Valor2", True))
        Me.Valor3TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Valor3", True))
        Me.Valor4TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Valor4", True))
        Me.Valor5TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Valor5", True))
        Me.NValor2SpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "NValor2", True))
        Me.NValor3SpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "NValor3", True))
        Me.NValor4SpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "NValor4", True))
        Me.NValor5SpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "NValor5", True))
        Me.Fecha1DateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Fecha1", True))
        Me.Fecha2DateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Fecha2", True))
        Me.Fecha3DateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Fecha3", True))
        Me.BValor1CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "BValor1", True))
        Me.BValor2CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "BValor2", True))
        Me.BValor3CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "BValor3", True))
        Me.BValor4CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "BValor4", True))
        Me.BValor5CheckEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "BValor5", True))
        Me.Valor6TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Valor6", True))
        Me.Valor7TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Valor7", True))
        Me.Valor8TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Valor8", True))
        Me.Valor9TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Valor9", True))
        Me.Valor10TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Valor10", True))
        Me.Valor11TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Valor11", True))
        Me.Valor12TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Valor12", True))
        Me.Valor13TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Valor13", True))
        Me.Valor14TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Valor14", True))
        Me.Valor15TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Valor15", True))
        Me.Valor16TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Valor16", True))
        Me.Valor17TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Valor17", True))
        Me.Valor18TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Valor18", True))
        Me.Valor19TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Valor19", True))
        Me.Valor20TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Valor20", True))
        Me.PF_NombreTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "PF_Nombre", True))
        Me.PF_ApellidoPaternoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "PF_ApellidoPaterno", True))
        Me.PF_ApellidoMaternoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "PF_ApellidoMaterno", True))
        Me.DiasCreditoSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "DiasCredito", True))
        Me.TipoLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Tipo", True))
        Me.PrecioListaComboBoxEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "PrecioLista", True))
        Me.TipoTerceroLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "TipoTercero", True))
        Me.RegimenFiscalReceptorLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "RegimenFiscalReceptor", True))
        Me.DiasEntregaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "DiasEntrega", True))
        Me.Banco_MontoMaximoPagoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Banco_MontoMaximoPago", True))
        Me.Banco_MonedaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Banco_Moneda", True))
        Me.Banco_AliasTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Banco_Alias", True))
        Me.Banco_RespuestaOperacionTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Banco_RespuestaOperacion", True))
        Me.Banco_CIETextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Banco_CIE", True))
        Me.Banco_CIE_ReferenciaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Banco_CIE_Referencia", True))
        Me.Banco_CIE_ConceptoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Banco_CIE_Concepto", True))
        Me.Banco1LookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Banco1", True))
        Me.Banco2LookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ClientesBindingSource, "Banco2", True))
        '
        'CustomerForm
        '
        Me.ClientSize = New System.Drawing.Size(1200, 720)
        Me.Controls.Add(Me.DataLayoutControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "CustomerForm"
        Me.Text = "CustomerForm"
        Me.ResumeLayout(False)

    End Sub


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
