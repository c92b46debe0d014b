Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShipmentGuideForm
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


    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.SYSAVIA_Logistica = New ElraDor.SYSAVIA_Logistica()
        Me.LOGGuiasEnviosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.IDGuiaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.ControlInternoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DescrpcionTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PesoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FolioExteriorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaImpresionDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.IDUserTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.EmpresaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaEstimadaEntregaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.FechaEntregadoDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.IDUserRecepcionadoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Origen_CalleTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Origen_NExteriorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Origen_NInteriorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Origen_ColoniaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Origen_CPTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Origen_CiudadTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Origen_MunicipioTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Origen_EstadoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Origen_PaisTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Origen_ReferenciaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Destino_CalleTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Destino_NExteriorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Destino_NInteriorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Destino_ColoniaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Destino_CPTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Destino_CiudadTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Destino_MunicipioTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Destino_EstadoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Destino_PaisTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Destino_ReferenciaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Destino_TelefonoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Destino_EmailTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DestinatarioNombreTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DestinatarioClaveTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Origen_NombreTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Origen_NumSucTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Destino_NombreTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Destino_NumSucTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForIDGuia = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFecha = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForControlInterno = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TabbedControlGroup1 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForDestino_Calle = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDestino_NExterior = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDestino_NInterior = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDestino_Colonia = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDestino_CP = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDestino_Ciudad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDestino_Municipio = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDestino_Estado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDestino_Pais = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDestino_Referencia = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDestino_Nombre = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDestino_NumSuc = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForOrigen_Calle = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForOrigen_NExterior = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForOrigen_NInterior = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForOrigen_Colonia = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForOrigen_CP = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForOrigen_Ciudad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForOrigen_Municipio = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForOrigen_Estado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForOrigen_Pais = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForOrigen_Referencia = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForOrigen_Nombre = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForOrigen_NumSuc = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForEmpresa = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFolioExterior = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForFechaEstimadaEntrega = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaEntregado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForPeso = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDescrpcion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForDestinatarioNombre = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDestinatarioClave = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDestino_Telefono = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDestino_Email = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaImpresion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDUser = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDUserRecepcionado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.AltoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LargoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ProfundidadTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup8 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForAlto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForLargo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForProfundidad = New DevExpress.XtraLayout.LayoutControlItem()
        Me.Origen_RFCTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Origen_NombreContribuyenteTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Destino_RFCTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Destino_NombreContribuyenteTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.KilometrosTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForDestino_RFC = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDestino_NombreContribuyente = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForKilometros = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForOrigen_RFC = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForOrigen_NombreContribuyente = New DevExpress.XtraLayout.LayoutControlItem()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.DataLayoutControl1.Root = Me.Root
        Me.Root.Items.Add(Me.ItemForIDGuia)
        Me.ItemForIDGuia.Control = Me.IDGuiaTextEdit
        Me.ItemForIDGuia.Text = "ItemForIDGuia"
        Me.Root.Items.Add(Me.ItemForFecha)
        Me.ItemForFecha.Control = Me.FechaDateEdit
        Me.ItemForFecha.Text = "ItemForFecha"
        Me.Root.Items.Add(Me.ItemForControlInterno)
        Me.ItemForControlInterno.Control = Me.ControlInternoTextEdit
        Me.ItemForControlInterno.Text = "ItemForControlInterno"
        Me.Root.Items.Add(Me.ItemForDestino_Calle)
        Me.ItemForDestino_Calle.Control = Me.Destino_CalleTextEdit
        Me.ItemForDestino_Calle.Text = "ItemForDestino_Calle"
        Me.Root.Items.Add(Me.ItemForDestino_NExterior)
        Me.ItemForDestino_NExterior.Control = Me.Destino_NExteriorTextEdit
        Me.ItemForDestino_NExterior.Text = "ItemForDestino_NExterior"
        Me.Root.Items.Add(Me.ItemForDestino_NInterior)
        Me.ItemForDestino_NInterior.Control = Me.Destino_NInteriorTextEdit
        Me.ItemForDestino_NInterior.Text = "ItemForDestino_NInterior"
        Me.Root.Items.Add(Me.ItemForDestino_Colonia)
        Me.ItemForDestino_Colonia.Control = Me.Destino_ColoniaTextEdit
        Me.ItemForDestino_Colonia.Text = "ItemForDestino_Colonia"
        Me.Root.Items.Add(Me.ItemForDestino_CP)
        Me.ItemForDestino_CP.Control = Me.Destino_CPTextEdit
        Me.ItemForDestino_CP.Text = "ItemForDestino_CP"
        Me.Root.Items.Add(Me.ItemForDestino_Ciudad)
        Me.ItemForDestino_Ciudad.Control = Me.Destino_CiudadTextEdit
        Me.ItemForDestino_Ciudad.Text = "ItemForDestino_Ciudad"
        Me.Root.Items.Add(Me.ItemForDestino_Municipio)
        Me.ItemForDestino_Municipio.Control = Me.Destino_MunicipioTextEdit
        Me.ItemForDestino_Municipio.Text = "ItemForDestino_Municipio"
        Me.Root.Items.Add(Me.ItemForDestino_Estado)
        Me.ItemForDestino_Estado.Control = Me.Destino_EstadoTextEdit
        Me.ItemForDestino_Estado.Text = "ItemForDestino_Estado"
        Me.Root.Items.Add(Me.ItemForDestino_Pais)
        Me.ItemForDestino_Pais.Control = Me.Destino_PaisTextEdit
        Me.ItemForDestino_Pais.Text = "ItemForDestino_Pais"
        Me.Root.Items.Add(Me.ItemForDestino_Referencia)
        Me.ItemForDestino_Referencia.Control = Me.Destino_ReferenciaTextEdit
        Me.ItemForDestino_Referencia.Text = "ItemForDestino_Referencia"
        Me.Root.Items.Add(Me.ItemForDestino_Nombre)
        Me.ItemForDestino_Nombre.Control = Me.Destino_NombreTextEdit
        Me.ItemForDestino_Nombre.Text = "ItemForDestino_Nombre"
        Me.Root.Items.Add(Me.ItemForDestino_NumSuc)
        Me.ItemForDestino_NumSuc.Control = Me.Destino_NumSucTextEdit
        Me.ItemForDestino_NumSuc.Text = "ItemForDestino_NumSuc"
        Me.Root.Items.Add(Me.ItemForOrigen_Calle)
        Me.ItemForOrigen_Calle.Control = Me.Origen_CalleTextEdit
        Me.ItemForOrigen_Calle.Text = "ItemForOrigen_Calle"
        Me.Root.Items.Add(Me.ItemForOrigen_NExterior)
        Me.ItemForOrigen_NExterior.Control = Me.Origen_NExteriorTextEdit
        Me.ItemForOrigen_NExterior.Text = "ItemForOrigen_NExterior"
        Me.Root.Items.Add(Me.ItemForOrigen_NInterior)
        Me.ItemForOrigen_NInterior.Control = Me.Origen_NInteriorTextEdit
        Me.ItemForOrigen_NInterior.Text = "ItemForOrigen_NInterior"
        Me.Root.Items.Add(Me.ItemForOrigen_Colonia)
        Me.ItemForOrigen_Colonia.Control = Me.Origen_ColoniaTextEdit
        Me.ItemForOrigen_Colonia.Text = "ItemForOrigen_Colonia"
        Me.Root.Items.Add(Me.ItemForOrigen_CP)
        Me.ItemForOrigen_CP.Control = Me.Origen_CPTextEdit
        Me.ItemForOrigen_CP.Text = "ItemForOrigen_CP"
        Me.Root.Items.Add(Me.ItemForOrigen_Ciudad)
        Me.ItemForOrigen_Ciudad.Control = Me.Origen_CiudadTextEdit
        Me.ItemForOrigen_Ciudad.Text = "ItemForOrigen_Ciudad"
        Me.Root.Items.Add(Me.ItemForOrigen_Municipio)
        Me.ItemForOrigen_Municipio.Control = Me.Origen_MunicipioTextEdit
        Me.ItemForOrigen_Municipio.Text = "ItemForOrigen_Municipio"
        Me.Root.Items.Add(Me.ItemForOrigen_Estado)
        Me.ItemForOrigen_Estado.Control = Me.Origen_EstadoTextEdit
        Me.ItemForOrigen_Estado.Text = "ItemForOrigen_Estado"
        Me.Root.Items.Add(Me.ItemForOrigen_Pais)
        Me.ItemForOrigen_Pais.Control = Me.Origen_PaisTextEdit
        Me.ItemForOrigen_Pais.Text = "ItemForOrigen_Pais"
        Me.Root.Items.Add(Me.ItemForOrigen_Referencia)
        Me.ItemForOrigen_Referencia.Control = Me.Origen_ReferenciaTextEdit
        Me.ItemForOrigen_Referencia.Text = "ItemForOrigen_Referencia"
        Me.Root.Items.Add(Me.ItemForOrigen_Nombre)
        Me.ItemForOrigen_Nombre.Control = Me.Origen_NombreTextEdit
        Me.ItemForOrigen_Nombre.Text = "ItemForOrigen_Nombre"
        Me.Root.Items.Add(Me.ItemForOrigen_NumSuc)
        Me.ItemForOrigen_NumSuc.Control = Me.Origen_NumSucTextEdit
        Me.ItemForOrigen_NumSuc.Text = "ItemForOrigen_NumSuc"
        Me.Root.Items.Add(Me.ItemForEmpresa)
        Me.ItemForEmpresa.Control = Me.EmpresaTextEdit
        Me.ItemForEmpresa.Text = "ItemForEmpresa"
        Me.Root.Items.Add(Me.ItemForFolioExterior)
        Me.ItemForFolioExterior.Control = Me.FolioExteriorTextEdit
        Me.ItemForFolioExterior.Text = "ItemForFolioExterior"
        Me.Root.Items.Add(Me.ItemForFechaEstimadaEntrega)
        Me.ItemForFechaEstimadaEntrega.Control = Me.FechaEstimadaEntregaDateEdit
        Me.ItemForFechaEstimadaEntrega.Text = "ItemForFechaEstimadaEntrega"
        Me.Root.Items.Add(Me.ItemForFechaEntregado)
        Me.ItemForFechaEntregado.Control = Me.FechaEntregadoDateEdit
        Me.ItemForFechaEntregado.Text = "ItemForFechaEntregado"
        Me.Root.Items.Add(Me.ItemForPeso)
        Me.ItemForPeso.Control = Me.PesoTextEdit
        Me.ItemForPeso.Text = "ItemForPeso"
        Me.Root.Items.Add(Me.ItemForDescrpcion)
        Me.ItemForDescrpcion.Control = Me.DescrpcionTextEdit
        Me.ItemForDescrpcion.Text = "ItemForDescrpcion"
        Me.Root.Items.Add(Me.ItemForDestinatarioNombre)
        Me.ItemForDestinatarioNombre.Control = Me.DestinatarioNombreTextEdit
        Me.ItemForDestinatarioNombre.Text = "ItemForDestinatarioNombre"
        Me.Root.Items.Add(Me.ItemForDestinatarioClave)
        Me.ItemForDestinatarioClave.Control = Me.DestinatarioClaveTextEdit
        Me.ItemForDestinatarioClave.Text = "ItemForDestinatarioClave"
        Me.Root.Items.Add(Me.ItemForDestino_Telefono)
        Me.ItemForDestino_Telefono.Control = Me.Destino_TelefonoTextEdit
        Me.ItemForDestino_Telefono.Text = "ItemForDestino_Telefono"
        Me.Root.Items.Add(Me.ItemForDestino_Email)
        Me.ItemForDestino_Email.Control = Me.Destino_EmailTextEdit
        Me.ItemForDestino_Email.Text = "ItemForDestino_Email"
        Me.Root.Items.Add(Me.ItemForFechaImpresion)
        Me.ItemForFechaImpresion.Control = Me.FechaImpresionDateEdit
        Me.ItemForFechaImpresion.Text = "ItemForFechaImpresion"
        Me.Root.Items.Add(Me.ItemForIDUser)
        Me.ItemForIDUser.Control = Me.IDUserTextEdit
        Me.ItemForIDUser.Text = "ItemForIDUser"
        Me.Root.Items.Add(Me.ItemForIDUserRecepcionado)
        Me.ItemForIDUserRecepcionado.Control = Me.IDUserRecepcionadoTextEdit
        Me.ItemForIDUserRecepcionado.Text = "ItemForIDUserRecepcionado"
        Me.Root.Items.Add(Me.ItemForAlto)
        Me.ItemForAlto.Control = Me.AltoTextEdit
        Me.ItemForAlto.Text = "ItemForAlto"
        Me.Root.Items.Add(Me.ItemForLargo)
        Me.ItemForLargo.Control = Me.LargoTextEdit
        Me.ItemForLargo.Text = "ItemForLargo"
        Me.Root.Items.Add(Me.ItemForProfundidad)
        Me.ItemForProfundidad.Control = Me.ProfundidadTextEdit
        Me.ItemForProfundidad.Text = "ItemForProfundidad"
        Me.Root.Items.Add(Me.ItemForDestino_RFC)
        Me.ItemForDestino_RFC.Control = Me.Destino_RFCTextEdit
        Me.ItemForDestino_RFC.Text = "ItemForDestino_RFC"
        Me.Root.Items.Add(Me.ItemForDestino_NombreContribuyente)
        Me.ItemForDestino_NombreContribuyente.Control = Me.Destino_NombreContribuyenteTextEdit
        Me.ItemForDestino_NombreContribuyente.Text = "ItemForDestino_NombreContribuyente"
        Me.Root.Items.Add(Me.ItemForKilometros)
        Me.ItemForKilometros.Control = Me.KilometrosTextEdit
        Me.ItemForKilometros.Text = "ItemForKilometros"
        Me.Root.Items.Add(Me.ItemForOrigen_RFC)
        Me.ItemForOrigen_RFC.Control = Me.Origen_RFCTextEdit
        Me.ItemForOrigen_RFC.Text = "ItemForOrigen_RFC"
        Me.Root.Items.Add(Me.ItemForOrigen_NombreContribuyente)
        Me.ItemForOrigen_NombreContribuyente.Control = Me.Origen_NombreContribuyenteTextEdit
        Me.ItemForOrigen_NombreContribuyente.Text = "ItemForOrigen_NombreContribuyente"
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Controls.Add(Me.IDGuiaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ControlInternoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.DescrpcionTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.PesoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FolioExteriorTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaImpresionDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDUserTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.EmpresaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaEstimadaEntregaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaEntregadoDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDUserRecepcionadoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Origen_CalleTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Origen_NExteriorTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Origen_NInteriorTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Origen_ColoniaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Origen_CPTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Origen_CiudadTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Origen_MunicipioTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Origen_EstadoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Origen_PaisTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Origen_ReferenciaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Destino_CalleTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Destino_NExteriorTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Destino_NInteriorTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Destino_ColoniaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Destino_CPTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Destino_CiudadTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Destino_MunicipioTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Destino_EstadoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Destino_PaisTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Destino_ReferenciaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Destino_TelefonoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Destino_EmailTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.DestinatarioNombreTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.DestinatarioClaveTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Origen_NombreTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Origen_NumSucTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Destino_NombreTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Destino_NumSucTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AltoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.LargoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ProfundidadTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Origen_RFCTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Origen_NombreContribuyenteTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Destino_RFCTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Destino_NombreContribuyenteTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.KilometrosTextEdit)
        '
        'ShipmentGuideForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.DataLayoutControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "ShipmentGuideForm"
        Me.Text = "ShipmentGuideForm"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents SYSAVIA_Logistica As ElraDor.SYSAVIA_Logistica
    Friend WithEvents LOGGuiasEnviosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents IDGuiaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ControlInternoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DescrpcionTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PesoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FolioExteriorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaImpresionDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents IDUserTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EmpresaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaEstimadaEntregaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaEntregadoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents IDUserRecepcionadoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Origen_CalleTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Origen_NExteriorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Origen_NInteriorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Origen_ColoniaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Origen_CPTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Origen_CiudadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Origen_MunicipioTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Origen_EstadoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Origen_PaisTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Origen_ReferenciaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Destino_CalleTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Destino_NExteriorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Destino_NInteriorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Destino_ColoniaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Destino_CPTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Destino_CiudadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Destino_MunicipioTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Destino_EstadoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Destino_PaisTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Destino_ReferenciaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Destino_TelefonoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Destino_EmailTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DestinatarioNombreTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DestinatarioClaveTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Origen_NombreTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Origen_NumSucTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Destino_NombreTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Destino_NumSucTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDGuia As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFecha As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForControlInterno As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TabbedControlGroup1 As DevExpress.XtraLayout.TabbedControlGroup
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForDestino_Calle As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDestino_NExterior As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDestino_NInterior As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDestino_Colonia As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDestino_CP As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDestino_Ciudad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDestino_Municipio As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDestino_Estado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDestino_Pais As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDestino_Referencia As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDestino_Nombre As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDestino_NumSuc As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForOrigen_Calle As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForOrigen_NExterior As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForOrigen_NInterior As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForOrigen_Colonia As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForOrigen_CP As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForOrigen_Ciudad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForOrigen_Municipio As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForOrigen_Estado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForOrigen_Pais As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForOrigen_Referencia As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForOrigen_Nombre As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForOrigen_NumSuc As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForEmpresa As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFolioExterior As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForFechaEstimadaEntrega As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaEntregado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForPeso As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDescrpcion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForDestinatarioNombre As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDestinatarioClave As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDestino_Telefono As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDestino_Email As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaImpresion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDUser As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDUserRecepcionado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AltoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LargoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ProfundidadTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForAlto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForLargo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForProfundidad As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Origen_RFCTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Origen_NombreContribuyenteTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Destino_RFCTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Destino_NombreContribuyenteTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents KilometrosTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForDestino_RFC As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDestino_NombreContribuyente As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForKilometros As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForOrigen_RFC As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForOrigen_NombreContribuyente As DevExpress.XtraLayout.LayoutControlItem
End Class
End Namespace
