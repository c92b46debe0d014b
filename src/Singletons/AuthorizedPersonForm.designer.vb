Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AuthorizedPersonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.SeguridadDS = New ElraDor.SeguridadDS()
        Me.SEGURIDADAutorizadosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDAutorizadoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NombresTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ApellidoPaternoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ApellidoMaternoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ArchivoFotoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.HuellaStrTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.HuellaBinPictureEdit = New DevExpress.XtraEditors.PictureEdit()
        Me.EmpresaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IDSuiteTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaAltaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.FechaBajaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.TipoAutorizadoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Vehiculo_PlacaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Vehiculo_MarcaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Vehiculo_ModeloTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Vehiculo_ColorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CreatedByTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CreatedTimeDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.AutorizadoPorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.AutorizadoFechaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForArchivoFoto = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForHuellaStr = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForHuellaBin = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForIDSuite = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDContrato = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForVehiculo_Tipo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForVehiculo_Placa = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForVehiculo_Marca = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForVehiculo_Modelo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForVehiculo_Color = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCreatedBy = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForCreatedTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAutorizadoPor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAutorizadoFecha = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForNombres = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForApellidoPaterno = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEmpresa = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForApellidoMaterno = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForIDAutorizado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaAlta = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaBaja = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTipoAutorizado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.IDContratoComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Vehiculo_TipoComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LunesCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.MartesCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.MiercolesCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.JuevesCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.ViernesCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.SabadoCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.DomingoCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.HorarioEntradaTimeEdit = New DevExpress.XtraEditors.TimeEdit()
        Me.HorarioSalidaTimeEdit = New DevExpress.XtraEditors.TimeEdit()
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForLunes = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForMartes = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForMiercoles = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForJueves = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForViernes = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForSabado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForDomingo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForHorarioEntrada = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForHorarioSalida = New DevExpress.XtraLayout.LayoutControlItem()
        Me.IDContrato2LookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.ItemForIDContrato2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.StatusA = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataLayoutControl1.SuspendLayout()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeguridadDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SEGURIDADAutorizadosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDAutorizadoTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NombresTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApellidoPaternoTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApellidoMaternoTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArchivoFotoTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HuellaStrTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HuellaBinPictureEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmpresaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDSuiteTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaAltaDateEdit.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaAltaDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaBajaDateEdit.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaBajaDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoAutorizadoTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vehiculo_PlacaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vehiculo_MarcaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vehiculo_ModeloTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vehiculo_ColorTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreatedByTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreatedTimeDateEdit.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreatedTimeDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutorizadoPorTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutorizadoFechaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForArchivoFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForHuellaStr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForHuellaBin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForIDSuite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForIDContrato, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForVehiculo_Tipo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForVehiculo_Placa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForVehiculo_Marca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForVehiculo_Modelo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForVehiculo_Color, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForCreatedBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForCreatedTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForAutorizadoPor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForAutorizadoFecha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForNombres, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForApellidoPaterno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForApellidoMaterno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForIDAutorizado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForFechaAlta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForFechaBaja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForTipoAutorizado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDContratoComboBoxEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vehiculo_TipoComboBoxEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LunesCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MartesCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MiercolesCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JuevesCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViernesCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SabadoCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DomingoCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HorarioEntradaTimeEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HorarioSalidaTimeEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForLunes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForMartes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForMiercoles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForJueves, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForViernes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForSabado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForDomingo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForHorarioEntrada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForHorarioSalida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDContrato2LookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForIDContrato2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.Appearance.ItemHovered.ForeColor = System.Drawing.Color.DimGray
        Me.RibbonControl.Appearance.ItemHovered.Options.UseForeColor = True
        Me.RibbonControl.Appearance.ItemPressed.ForeColor = System.Drawing.Color.Gainsboro
        Me.RibbonControl.Appearance.ItemPressed.Options.UseForeColor = True
        Me.RibbonControl.Appearance.ItemPressed.Options.UseTextOptions = True
        Me.RibbonControl.Appearance.ItemPressed.TextOptions.Trimming = DevExpress.Utils.Trimming.None
        Me.RibbonControl.Appearance.ItemPressed.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.RibbonControl.Appearance.ItemText.ForeColor = System.Drawing.Color.Gainsboro
        Me.RibbonControl.Appearance.ItemText.Options.UseForeColor = True
        Me.RibbonControl.Appearance.PageCategory.ForeColor = System.Drawing.Color.DarkGray
        Me.RibbonControl.Appearance.PageCategory.Options.UseForeColor = True
        Me.RibbonControl.Appearance.PageGroupCaption.ForeColor = System.Drawing.Color.DimGray
        Me.RibbonControl.Appearance.PageGroupCaption.Options.UseForeColor = True
        Me.RibbonControl.Appearance.PageHeader.ForeColor = System.Drawing.Color.Gainsboro
        Me.RibbonControl.Appearance.PageHeader.Options.UseForeColor = True
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 9
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemProgressBar1})
        Me.RibbonControl.ShowMinimizeButton = False
        Me.RibbonControl.ShowToolbarCustomizeItem = False
        Me.RibbonControl.Size = New System.Drawing.Size(420, 37)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonControl.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Below
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RecursosHumanos"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Acciones"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 538)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(420, 31)
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Controls.Add(Me.AutorizadoFechaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AutorizadoPorTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CreatedTimeDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.CreatedByTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Vehiculo_ColorTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Vehiculo_ModeloTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Vehiculo_MarcaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Vehiculo_PlacaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TipoAutorizadoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaBajaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaAltaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDSuiteTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.EmpresaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.HuellaBinPictureEdit)
        Me.DataLayoutControl1.Controls.Add(Me.HuellaStrTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ArchivoFotoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ApellidoMaternoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ApellidoPaternoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NombresTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDAutorizadoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.LunesCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.MartesCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.MiercolesCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.JuevesCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ViernesCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.SabadoCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.DomingoCheckEdit)
        Me.DataLayoutControl1.Controls.Add(Me.HorarioEntradaTimeEdit)
        Me.DataLayoutControl1.Controls.Add(Me.HorarioSalidaTimeEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDContratoComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Vehiculo_TipoComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDContrato2LookUpEdit)
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Location = New System.Drawing.Point(0, 37)
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        Me.DataLayoutControl1.OptionsFocus.EnableAutoTabOrder = False
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup4
        Me.DataLayoutControl1.Size = New System.Drawing.Size(420, 501)
        Me.DataLayoutControl1.TabIndex = 2
        Me.DataLayoutControl1.Text = "DataLayoutControl1"
        '
        'Root
        '
        Me.Root.CustomizationFormText = "Root"
        Me.Root.GroupBordersVisible = False
        Me.Root.Location = New System.Drawing.Point(0, 0)
        Me.Root.Name = "Root"
        Me.Root.Padding = New DevExpress.XtraLayout.Padding(0, 0, 0, 0)
        Me.Root.Size = New System.Drawing.Size(420, 1281)
        Me.Root.Text = "Root"
        '
        'SeguridadDS
        '
        Me.SeguridadDS.DataSetName = "SeguridadDS"
        Me.SeguridadDS.EnforceConstraints = False
        Me.SeguridadDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SEGURIDADAutorizadosBindingSource
        '
        Me.SEGURIDADAutorizadosBindingSource.DataMember = "SEGURIDAD_Autorizados"
        Me.SEGURIDADAutorizadosBindingSource.DataSource = Me.SeguridadDS
        '
        'IDAutorizadoTextEdit
        '
        Me.IDAutorizadoTextEdit.Location = New System.Drawing.Point(119, 12)
        Me.IDAutorizadoTextEdit.MenuManager = Me.RibbonControl
        Me.IDAutorizadoTextEdit.Name = "IDAutorizadoTextEdit"
        Me.IDAutorizadoTextEdit.Size = New System.Drawing.Size(289, 20)
        Me.IDAutorizadoTextEdit.StyleController = Me.DataLayoutControl1
        Me.IDAutorizadoTextEdit.TabIndex = 4
        '
        'NombresTextEdit
        '
        Me.NombresTextEdit.Location = New System.Drawing.Point(119, 100)
        Me.NombresTextEdit.MenuManager = Me.RibbonControl
        Me.NombresTextEdit.Name = "NombresTextEdit"
        Me.NombresTextEdit.Size = New System.Drawing.Size(289, 20)
        Me.NombresTextEdit.StyleController = Me.DataLayoutControl1
        Me.NombresTextEdit.TabIndex = 5
        '
        'ApellidoPaternoTextEdit
        '
        Me.ApellidoPaternoTextEdit.Location = New System.Drawing.Point(119, 124)
        Me.ApellidoPaternoTextEdit.MenuManager = Me.RibbonControl
        Me.ApellidoPaternoTextEdit.Name = "ApellidoPaternoTextEdit"
        Me.ApellidoPaternoTextEdit.Size = New System.Drawing.Size(289, 20)
        Me.ApellidoPaternoTextEdit.StyleController = Me.DataLayoutControl1
        Me.ApellidoPaternoTextEdit.TabIndex = 6
        '
        'ApellidoMaternoTextEdit
        '
        Me.ApellidoMaternoTextEdit.Location = New System.Drawing.Point(119, 148)
        Me.ApellidoMaternoTextEdit.MenuManager = Me.RibbonControl
        Me.ApellidoMaternoTextEdit.Name = "ApellidoMaternoTextEdit"
        Me.ApellidoMaternoTextEdit.Size = New System.Drawing.Size(289, 20)
        Me.ApellidoMaternoTextEdit.StyleController = Me.DataLayoutControl1
        Me.ApellidoMaternoTextEdit.TabIndex = 7
        '
        'ArchivoFotoTextEdit
        '
        Me.ArchivoFotoTextEdit.Location = New System.Drawing.Point(113, 150)
        Me.ArchivoFotoTextEdit.MenuManager = Me.RibbonControl
        Me.ArchivoFotoTextEdit.Name = "ArchivoFotoTextEdit"
        Me.ArchivoFotoTextEdit.Size = New System.Drawing.Size(250, 20)
        Me.ArchivoFotoTextEdit.StyleController = Me.DataLayoutControl1
        Me.ArchivoFotoTextEdit.TabIndex = 11
        '
        'HuellaStrTextEdit
        '
        Me.HuellaStrTextEdit.Location = New System.Drawing.Point(113, 200)
        Me.HuellaStrTextEdit.MenuManager = Me.RibbonControl
        Me.HuellaStrTextEdit.Name = "HuellaStrTextEdit"
        Me.HuellaStrTextEdit.Size = New System.Drawing.Size(250, 20)
        Me.HuellaStrTextEdit.StyleController = Me.DataLayoutControl1
        Me.HuellaStrTextEdit.TabIndex = 14
        '
        'HuellaBinPictureEdit
        '
        Me.HuellaBinPictureEdit.Location = New System.Drawing.Point(113, 224)
        Me.HuellaBinPictureEdit.MenuManager = Me.RibbonControl
        Me.HuellaBinPictureEdit.Name = "HuellaBinPictureEdit"
        Me.HuellaBinPictureEdit.Properties.ShowZoomSubMenu = DevExpress.Utils.DefaultBoolean.[True]
        Me.HuellaBinPictureEdit.Size = New System.Drawing.Size(250, 287)
        Me.HuellaBinPictureEdit.StyleController = Me.DataLayoutControl1
        Me.HuellaBinPictureEdit.TabIndex = 15
        '
        'EmpresaTextEdit
        '
        Me.EmpresaTextEdit.Location = New System.Drawing.Point(119, 76)
        Me.EmpresaTextEdit.MenuManager = Me.RibbonControl
        Me.EmpresaTextEdit.Name = "EmpresaTextEdit"
        Me.EmpresaTextEdit.Size = New System.Drawing.Size(289, 20)
        Me.EmpresaTextEdit.StyleController = Me.DataLayoutControl1
        Me.EmpresaTextEdit.TabIndex = 22
        '
        'IDSuiteTextEdit
        '
        Me.IDSuiteTextEdit.Location = New System.Drawing.Point(119, 36)
        Me.IDSuiteTextEdit.MenuManager = Me.RibbonControl
        Me.IDSuiteTextEdit.Name = "IDSuiteTextEdit"
        Me.IDSuiteTextEdit.Size = New System.Drawing.Size(289, 20)
        Me.IDSuiteTextEdit.StyleController = Me.DataLayoutControl1
        Me.IDSuiteTextEdit.TabIndex = 24
        '
        'FechaAltaDateEdit
        '
        Me.FechaAltaDateEdit.EditValue = Nothing
        Me.FechaAltaDateEdit.Location = New System.Drawing.Point(137, 44)
        Me.FechaAltaDateEdit.MenuManager = Me.RibbonControl
        Me.FechaAltaDateEdit.Name = "FechaAltaDateEdit"
        Me.FechaAltaDateEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.FechaAltaDateEdit.Properties.DisplayFormat.FormatString = "G"
        Me.FechaAltaDateEdit.Properties.EditFormat.FormatString = "G"
        Me.FechaAltaDateEdit.Properties.EditMask = "G"
        Me.FechaAltaDateEdit.Properties.VistaTimeProperties.DisplayFormat.FormatString = "f"
        Me.FechaAltaDateEdit.Properties.VistaTimeProperties.EditFormat.FormatString = "f"
        Me.FechaAltaDateEdit.Properties.VistaTimeProperties.EditMask = "f"
        Me.FechaAltaDateEdit.Size = New System.Drawing.Size(265, 20)
        Me.FechaAltaDateEdit.StyleController = Me.DataLayoutControl1
        Me.FechaAltaDateEdit.TabIndex = 25
        '
        'FechaBajaDateEdit
        '
        Me.FechaBajaDateEdit.EditValue = Nothing
        Me.FechaBajaDateEdit.Location = New System.Drawing.Point(137, 68)
        Me.FechaBajaDateEdit.MenuManager = Me.RibbonControl
        Me.FechaBajaDateEdit.Name = "FechaBajaDateEdit"
        Me.FechaBajaDateEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.FechaBajaDateEdit.Properties.DisplayFormat.FormatString = "G"
        Me.FechaBajaDateEdit.Properties.EditFormat.FormatString = "G"
        Me.FechaBajaDateEdit.Properties.EditMask = "G"
        Me.FechaBajaDateEdit.Properties.VistaTimeProperties.DisplayFormat.FormatString = "f"
        Me.FechaBajaDateEdit.Properties.VistaTimeProperties.EditFormat.FormatString = "f"
        Me.FechaBajaDateEdit.Properties.VistaTimeProperties.EditMask = "f"
        Me.FechaBajaDateEdit.Size = New System.Drawing.Size(265, 20)
        Me.FechaBajaDateEdit.StyleController = Me.DataLayoutControl1
        Me.FechaBajaDateEdit.TabIndex = 26
        '
        'TipoAutorizadoTextEdit
        '
        Me.TipoAutorizadoTextEdit.Location = New System.Drawing.Point(137, 92)
        Me.TipoAutorizadoTextEdit.MenuManager = Me.RibbonControl
        Me.TipoAutorizadoTextEdit.Name = "TipoAutorizadoTextEdit"
        Me.TipoAutorizadoTextEdit.Size = New System.Drawing.Size(265, 20)
        Me.TipoAutorizadoTextEdit.StyleController = Me.DataLayoutControl1
        Me.TipoAutorizadoTextEdit.TabIndex = 27
        '
        'Vehiculo_PlacaTextEdit
        '
        Me.Vehiculo_PlacaTextEdit.Location = New System.Drawing.Point(137, 134)
        Me.Vehiculo_PlacaTextEdit.MenuManager = Me.RibbonControl
        Me.Vehiculo_PlacaTextEdit.Name = "Vehiculo_PlacaTextEdit"
        Me.Vehiculo_PlacaTextEdit.Size = New System.Drawing.Size(265, 20)
        Me.Vehiculo_PlacaTextEdit.StyleController = Me.DataLayoutControl1
        Me.Vehiculo_PlacaTextEdit.TabIndex = 29
        '
        'Vehiculo_MarcaTextEdit
        '
        Me.Vehiculo_MarcaTextEdit.Location = New System.Drawing.Point(137, 182)
        Me.Vehiculo_MarcaTextEdit.MenuManager = Me.RibbonControl
        Me.Vehiculo_MarcaTextEdit.Name = "Vehiculo_MarcaTextEdit"
        Me.Vehiculo_MarcaTextEdit.Size = New System.Drawing.Size(265, 20)
        Me.Vehiculo_MarcaTextEdit.StyleController = Me.DataLayoutControl1
        Me.Vehiculo_MarcaTextEdit.TabIndex = 30
        '
        'Vehiculo_ModeloTextEdit
        '
        Me.Vehiculo_ModeloTextEdit.Location = New System.Drawing.Point(137, 206)
        Me.Vehiculo_ModeloTextEdit.MenuManager = Me.RibbonControl
        Me.Vehiculo_ModeloTextEdit.Name = "Vehiculo_ModeloTextEdit"
        Me.Vehiculo_ModeloTextEdit.Size = New System.Drawing.Size(265, 20)
        Me.Vehiculo_ModeloTextEdit.StyleController = Me.DataLayoutControl1
        Me.Vehiculo_ModeloTextEdit.TabIndex = 31
        '
        'Vehiculo_ColorTextEdit
        '
        Me.Vehiculo_ColorTextEdit.Location = New System.Drawing.Point(137, 230)
        Me.Vehiculo_ColorTextEdit.MenuManager = Me.RibbonControl
        Me.Vehiculo_ColorTextEdit.Name = "Vehiculo_ColorTextEdit"
        Me.Vehiculo_ColorTextEdit.Size = New System.Drawing.Size(265, 20)
        Me.Vehiculo_ColorTextEdit.StyleController = Me.DataLayoutControl1
        Me.Vehiculo_ColorTextEdit.TabIndex = 32
        '
        'CreatedByTextEdit
        '
        Me.CreatedByTextEdit.Location = New System.Drawing.Point(137, 251)
        Me.CreatedByTextEdit.MenuManager = Me.RibbonControl
        Me.CreatedByTextEdit.Name = "CreatedByTextEdit"
        Me.CreatedByTextEdit.Size = New System.Drawing.Size(265, 20)
        Me.CreatedByTextEdit.StyleController = Me.DataLayoutControl1
        Me.CreatedByTextEdit.TabIndex = 34
        '
        'CreatedTimeDateEdit
        '
        Me.CreatedTimeDateEdit.EditValue = Nothing
        Me.CreatedTimeDateEdit.Location = New System.Drawing.Point(137, 275)
        Me.CreatedTimeDateEdit.MenuManager = Me.RibbonControl
        Me.CreatedTimeDateEdit.Name = "CreatedTimeDateEdit"
        Me.CreatedTimeDateEdit.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.CreatedTimeDateEdit.Properties.DisplayFormat.FormatString = "G"
        Me.CreatedTimeDateEdit.Properties.EditFormat.FormatString = "G"
        Me.CreatedTimeDateEdit.Properties.EditMask = "G"
        Me.CreatedTimeDateEdit.Properties.VistaTimeProperties.DisplayFormat.FormatString = "f"
        Me.CreatedTimeDateEdit.Properties.VistaTimeProperties.EditFormat.FormatString = "f"
        Me.CreatedTimeDateEdit.Properties.VistaTimeProperties.EditMask = "f"
        Me.CreatedTimeDateEdit.Size = New System.Drawing.Size(265, 20)
        Me.CreatedTimeDateEdit.StyleController = Me.DataLayoutControl1
        Me.CreatedTimeDateEdit.TabIndex = 35
        '
        'AutorizadoPorTextEdit
        '
        Me.AutorizadoPorTextEdit.Location = New System.Drawing.Point(137, 299)
        Me.AutorizadoPorTextEdit.MenuManager = Me.RibbonControl
        Me.AutorizadoPorTextEdit.Name = "AutorizadoPorTextEdit"
        Me.AutorizadoPorTextEdit.Size = New System.Drawing.Size(265, 20)
        Me.AutorizadoPorTextEdit.StyleController = Me.DataLayoutControl1
        Me.AutorizadoPorTextEdit.TabIndex = 36
        '
        'AutorizadoFechaTextEdit
        '
        Me.AutorizadoFechaTextEdit.Location = New System.Drawing.Point(137, 320)
        Me.AutorizadoFechaTextEdit.MenuManager = Me.RibbonControl
        Me.AutorizadoFechaTextEdit.Name = "AutorizadoFechaTextEdit"
        Me.AutorizadoFechaTextEdit.Size = New System.Drawing.Size(265, 20)
        Me.AutorizadoFechaTextEdit.StyleController = Me.DataLayoutControl1
        Me.AutorizadoFechaTextEdit.TabIndex = 37
        '
        'ItemForArchivoFoto
        '
        Me.ItemForArchivoFoto.Control = Me.ArchivoFotoTextEdit
        Me.ItemForArchivoFoto.CustomizationFormText = "Archivo Foto:"
        Me.ItemForArchivoFoto.Location = New System.Drawing.Point(0, 138)
        Me.ItemForArchivoFoto.Name = "ItemForArchivoFoto"
        Me.ItemForArchivoFoto.Size = New System.Drawing.Size(355, 24)
        Me.ItemForArchivoFoto.Text = "Archivo Foto:"
        Me.ItemForArchivoFoto.TextSize = New System.Drawing.Size(88, 13)
        '
        'ItemForHuellaStr
        '
        Me.ItemForHuellaStr.Control = Me.HuellaStrTextEdit
        Me.ItemForHuellaStr.CustomizationFormText = "Huella Str:"
        Me.ItemForHuellaStr.Location = New System.Drawing.Point(0, 188)
        Me.ItemForHuellaStr.Name = "ItemForHuellaStr"
        Me.ItemForHuellaStr.Size = New System.Drawing.Size(355, 24)
        Me.ItemForHuellaStr.Text = "Huella Str:"
        Me.ItemForHuellaStr.TextSize = New System.Drawing.Size(88, 13)
        '
        'ItemForHuellaBin
        '
        Me.ItemForHuellaBin.Control = Me.HuellaBinPictureEdit
        Me.ItemForHuellaBin.CustomizationFormText = "Huella Bin:"
        Me.ItemForHuellaBin.Location = New System.Drawing.Point(0, 212)
        Me.ItemForHuellaBin.Name = "ItemForHuellaBin"
        Me.ItemForHuellaBin.Size = New System.Drawing.Size(355, 291)
        Me.ItemForHuellaBin.Text = "Huella Bin:"
        Me.ItemForHuellaBin.TextSize = New System.Drawing.Size(88, 13)
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "Suite / Contrato"
        Me.LayoutControlGroup1.ExpandButtonMode = DevExpress.Utils.Controls.ExpandButtonMode.Normal
        Me.LayoutControlGroup1.ExpandButtonVisible = True
        Me.LayoutControlGroup1.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForIDSuite, Me.ItemForIDContrato, Me.ItemForVehiculo_Tipo, Me.ItemForVehiculo_Placa, Me.ItemForVehiculo_Marca, Me.ItemForVehiculo_Modelo, Me.ItemForVehiculo_Color, Me.ItemForCreatedBy, Me.ItemForCreatedTime, Me.ItemForAutorizadoPor, Me.ItemForAutorizadoFecha})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(355, 543)
        Me.LayoutControlGroup1.Text = "Suite / Contrato"
        '
        'ItemForIDSuite
        '
        Me.ItemForIDSuite.Control = Me.IDSuiteTextEdit
        Me.ItemForIDSuite.CustomizationFormText = "ID Suite:"
        Me.ItemForIDSuite.Location = New System.Drawing.Point(0, 24)
        Me.ItemForIDSuite.Name = "ItemForIDSuite"
        Me.ItemForIDSuite.Size = New System.Drawing.Size(100, 24)
        Me.ItemForIDSuite.Text = "ID Suite:"
        Me.ItemForIDSuite.TextSize = New System.Drawing.Size(88, 13)
        '
        'ItemForIDContrato
        '
        Me.ItemForIDContrato.Control = Me.IDContratoComboBoxEdit
        Me.ItemForIDContrato.CustomizationFormText = "ID Contrato Principal:"
        Me.ItemForIDContrato.Location = New System.Drawing.Point(0, 0)
        Me.ItemForIDContrato.Name = "ItemForIDContrato"
        Me.ItemForIDContrato.Size = New System.Drawing.Size(355, 24)
        Me.ItemForIDContrato.Text = "ID Contrato Principal:"
        Me.ItemForIDContrato.TextSize = New System.Drawing.Size(112, 13)
        '
        'ItemForVehiculo_Tipo
        '
        Me.ItemForVehiculo_Tipo.Control = Me.Vehiculo_TipoComboBoxEdit
        Me.ItemForVehiculo_Tipo.CustomizationFormText = "Vehiculo Tipo:"
        Me.ItemForVehiculo_Tipo.Location = New System.Drawing.Point(0, 48)
        Me.ItemForVehiculo_Tipo.Name = "ItemForVehiculo_Tipo"
        Me.ItemForVehiculo_Tipo.Size = New System.Drawing.Size(355, 24)
        Me.ItemForVehiculo_Tipo.Text = "Vehiculo Tipo:"
        Me.ItemForVehiculo_Tipo.TextSize = New System.Drawing.Size(112, 13)
        '
        'ItemForVehiculo_Placa
        '
        Me.ItemForVehiculo_Placa.Control = Me.Vehiculo_PlacaTextEdit
        Me.ItemForVehiculo_Placa.CustomizationFormText = "Placa:"
        Me.ItemForVehiculo_Placa.Location = New System.Drawing.Point(0, 72)
        Me.ItemForVehiculo_Placa.Name = "ItemForVehiculo_Placa"
        Me.ItemForVehiculo_Placa.Size = New System.Drawing.Size(355, 24)
        Me.ItemForVehiculo_Placa.Text = "Placa:"
        Me.ItemForVehiculo_Placa.TextSize = New System.Drawing.Size(112, 13)
        '
        'ItemForVehiculo_Marca
        '
        Me.ItemForVehiculo_Marca.Control = Me.Vehiculo_MarcaTextEdit
        Me.ItemForVehiculo_Marca.CustomizationFormText = "Marca:"
        Me.ItemForVehiculo_Marca.Location = New System.Drawing.Point(0, 120)
        Me.ItemForVehiculo_Marca.Name = "ItemForVehiculo_Marca"
        Me.ItemForVehiculo_Marca.Size = New System.Drawing.Size(355, 24)
        Me.ItemForVehiculo_Marca.Text = "Marca:"
        Me.ItemForVehiculo_Marca.TextSize = New System.Drawing.Size(112, 13)
        '
        'ItemForVehiculo_Modelo
        '
        Me.ItemForVehiculo_Modelo.Control = Me.Vehiculo_ModeloTextEdit
        Me.ItemForVehiculo_Modelo.CustomizationFormText = "Modelo:"
        Me.ItemForVehiculo_Modelo.Location = New System.Drawing.Point(0, 144)
        Me.ItemForVehiculo_Modelo.Name = "ItemForVehiculo_Modelo"
        Me.ItemForVehiculo_Modelo.Size = New System.Drawing.Size(355, 24)
        Me.ItemForVehiculo_Modelo.Text = "Modelo:"
        Me.ItemForVehiculo_Modelo.TextSize = New System.Drawing.Size(112, 13)
        '
        'ItemForVehiculo_Color
        '
        Me.ItemForVehiculo_Color.Control = Me.Vehiculo_ColorTextEdit
        Me.ItemForVehiculo_Color.CustomizationFormText = "Color:"
        Me.ItemForVehiculo_Color.Location = New System.Drawing.Point(0, 168)
        Me.ItemForVehiculo_Color.Name = "ItemForVehiculo_Color"
        Me.ItemForVehiculo_Color.Size = New System.Drawing.Size(355, 24)
        Me.ItemForVehiculo_Color.Text = "Color:"
        Me.ItemForVehiculo_Color.TextSize = New System.Drawing.Size(112, 13)
        '
        'ItemForCreatedBy
        '
        Me.ItemForCreatedBy.Control = Me.CreatedByTextEdit
        Me.ItemForCreatedBy.CustomizationFormText = "Created By:"
        Me.ItemForCreatedBy.Location = New System.Drawing.Point(0, 191)
        Me.ItemForCreatedBy.Name = "ItemForCreatedBy"
        Me.ItemForCreatedBy.Size = New System.Drawing.Size(355, 24)
        Me.ItemForCreatedBy.Text = "Created By:"
        Me.ItemForCreatedBy.TextSize = New System.Drawing.Size(112, 13)
        '
        'ItemForCreatedTime
        '
        Me.ItemForCreatedTime.Control = Me.CreatedTimeDateEdit
        Me.ItemForCreatedTime.CustomizationFormText = "Created Time:"
        Me.ItemForCreatedTime.Location = New System.Drawing.Point(0, 215)
        Me.ItemForCreatedTime.Name = "ItemForCreatedTime"
        Me.ItemForCreatedTime.Size = New System.Drawing.Size(355, 24)
        Me.ItemForCreatedTime.Text = "Created Time:"
        Me.ItemForCreatedTime.TextSize = New System.Drawing.Size(112, 13)
        '
        'ItemForAutorizadoPor
        '
        Me.ItemForAutorizadoPor.Control = Me.AutorizadoPorTextEdit
        Me.ItemForAutorizadoPor.CustomizationFormText = "Autorizado Por:"
        Me.ItemForAutorizadoPor.Location = New System.Drawing.Point(0, 239)
        Me.ItemForAutorizadoPor.Name = "ItemForAutorizadoPor"
        Me.ItemForAutorizadoPor.Size = New System.Drawing.Size(355, 24)
        Me.ItemForAutorizadoPor.Text = "Autorizado Por:"
        Me.ItemForAutorizadoPor.TextSize = New System.Drawing.Size(112, 13)
        '
        'ItemForAutorizadoFecha
        '
        Me.ItemForAutorizadoFecha.Control = Me.AutorizadoFechaTextEdit
        Me.ItemForAutorizadoFecha.CustomizationFormText = "Autorizado Fecha:"
        Me.ItemForAutorizadoFecha.Location = New System.Drawing.Point(0, 263)
        Me.ItemForAutorizadoFecha.Name = "ItemForAutorizadoFecha"
        Me.ItemForAutorizadoFecha.Size = New System.Drawing.Size(355, 24)
        Me.ItemForAutorizadoFecha.Text = "Autorizado Fecha:"
        Me.ItemForAutorizadoFecha.TextSize = New System.Drawing.Size(112, 13)
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "Datos Personales"
        Me.LayoutControlGroup2.ExpandButtonMode = DevExpress.Utils.Controls.ExpandButtonMode.Normal
        Me.LayoutControlGroup2.ExpandButtonVisible = True
        Me.LayoutControlGroup2.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForNombres, Me.ItemForApellidoPaterno, Me.ItemForEmpresa, Me.ItemForApellidoMaterno})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(355, 543)
        Me.LayoutControlGroup2.Text = "Datos Personales"
        '
        'ItemForNombres
        '
        Me.ItemForNombres.Control = Me.NombresTextEdit
        Me.ItemForNombres.CustomizationFormText = "Nombres:"
        Me.ItemForNombres.Location = New System.Drawing.Point(0, 88)
        Me.ItemForNombres.Name = "ItemForNombres"
        Me.ItemForNombres.Size = New System.Drawing.Size(399, 24)
        Me.ItemForNombres.Text = "Nombres:"
        Me.ItemForNombres.TextSize = New System.Drawing.Size(112, 13)
        '
        'ItemForApellidoPaterno
        '
        Me.ItemForApellidoPaterno.Control = Me.ApellidoPaternoTextEdit
        Me.ItemForApellidoPaterno.CustomizationFormText = "Apellido Paterno:"
        Me.ItemForApellidoPaterno.Location = New System.Drawing.Point(0, 112)
        Me.ItemForApellidoPaterno.Name = "ItemForApellidoPaterno"
        Me.ItemForApellidoPaterno.Size = New System.Drawing.Size(399, 24)
        Me.ItemForApellidoPaterno.Text = "Apellido Paterno:"
        Me.ItemForApellidoPaterno.TextSize = New System.Drawing.Size(112, 13)
        '
        'ItemForEmpresa
        '
        Me.ItemForEmpresa.Control = Me.EmpresaTextEdit
        Me.ItemForEmpresa.CustomizationFormText = "Empresa:"
        Me.ItemForEmpresa.Location = New System.Drawing.Point(0, 64)
        Me.ItemForEmpresa.Name = "ItemForEmpresa"
        Me.ItemForEmpresa.Size = New System.Drawing.Size(399, 24)
        Me.ItemForEmpresa.Text = "Empresa:"
        Me.ItemForEmpresa.TextSize = New System.Drawing.Size(112, 13)
        '
        'ItemForApellidoMaterno
        '
        Me.ItemForApellidoMaterno.Control = Me.ApellidoMaternoTextEdit
        Me.ItemForApellidoMaterno.CustomizationFormText = "Apellido Materno:"
        Me.ItemForApellidoMaterno.Location = New System.Drawing.Point(0, 136)
        Me.ItemForApellidoMaterno.Name = "ItemForApellidoMaterno"
        Me.ItemForApellidoMaterno.Size = New System.Drawing.Size(399, 24)
        Me.ItemForApellidoMaterno.Text = "Apellido Materno:"
        Me.ItemForApellidoMaterno.TextSize = New System.Drawing.Size(112, 13)
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "Datos de Ingreso"
        Me.LayoutControlGroup3.ExpandButtonMode = DevExpress.Utils.Controls.ExpandButtonMode.Normal
        Me.LayoutControlGroup3.ExpandButtonVisible = True
        Me.LayoutControlGroup3.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForIDAutorizado, Me.ItemForFechaAlta, Me.ItemForFechaBaja, Me.ItemForTipoAutorizado})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(355, 543)
        Me.LayoutControlGroup3.Text = "Datos de Ingreso"
        '
        'ItemForIDAutorizado
        '
        Me.ItemForIDAutorizado.Control = Me.IDAutorizadoTextEdit
        Me.ItemForIDAutorizado.CustomizationFormText = "ID Autorizado:"
        Me.ItemForIDAutorizado.Location = New System.Drawing.Point(0, 0)
        Me.ItemForIDAutorizado.Name = "ItemForIDAutorizado"
        Me.ItemForIDAutorizado.Size = New System.Drawing.Size(399, 24)
        Me.ItemForIDAutorizado.Text = "ID Autorizado:"
        Me.ItemForIDAutorizado.TextSize = New System.Drawing.Size(112, 13)
        '
        'ItemForFechaAlta
        '
        Me.ItemForFechaAlta.Control = Me.FechaAltaDateEdit
        Me.ItemForFechaAlta.CustomizationFormText = "Fecha Alta:"
        Me.ItemForFechaAlta.Location = New System.Drawing.Point(0, 32)
        Me.ItemForFechaAlta.Name = "ItemForFechaAlta"
        Me.ItemForFechaAlta.Size = New System.Drawing.Size(397, 24)
        Me.ItemForFechaAlta.Text = "Fecha Alta:"
        Me.ItemForFechaAlta.TextSize = New System.Drawing.Size(112, 13)
        '
        'ItemForFechaBaja
        '
        Me.ItemForFechaBaja.Control = Me.FechaBajaDateEdit
        Me.ItemForFechaBaja.CustomizationFormText = "Fecha Baja:"
        Me.ItemForFechaBaja.Location = New System.Drawing.Point(0, 56)
        Me.ItemForFechaBaja.Name = "ItemForFechaBaja"
        Me.ItemForFechaBaja.Size = New System.Drawing.Size(397, 24)
        Me.ItemForFechaBaja.Text = "Fecha Baja:"
        Me.ItemForFechaBaja.TextSize = New System.Drawing.Size(112, 13)
        '
        'ItemForTipoAutorizado
        '
        Me.ItemForTipoAutorizado.Control = Me.TipoAutorizadoTextEdit
        Me.ItemForTipoAutorizado.CustomizationFormText = "Tipo Autorizado:"
        Me.ItemForTipoAutorizado.Location = New System.Drawing.Point(0, 80)
        Me.ItemForTipoAutorizado.Name = "ItemForTipoAutorizado"
        Me.ItemForTipoAutorizado.Size = New System.Drawing.Size(397, 24)
        Me.ItemForTipoAutorizado.Text = "Tipo Autorizado:"
        Me.ItemForTipoAutorizado.TextSize = New System.Drawing.Size(112, 13)
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.CustomizationFormText = "LayoutControlGroup4"
        Me.LayoutControlGroup4.ExpandButtonVisible = True
        Me.LayoutControlGroup4.GroupBordersVisible = False
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup5, Me.LayoutControlGroup6})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(420, 501)
        Me.LayoutControlGroup4.Text = "LayoutControlGroup4"
        Me.LayoutControlGroup4.TextVisible = False
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Grabar"
        Me.BarButtonItem1.Glyph = My.Resources.Resources.Save_16x16
        Me.BarButtonItem1.Id = 1
        Me.BarButtonItem1.LargeGlyph = My.Resources.Resources.Save_32x32
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Eliminar"
        Me.BarButtonItem2.Glyph = My.Resources.Resources.Delete_16x16
        Me.BarButtonItem2.Id = 2
        Me.BarButtonItem2.LargeGlyph = My.Resources.Resources.Delete_32x32
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.CustomizationFormText = "LayoutControlGroup5"
        Me.LayoutControlGroup5.ExpandButtonVisible = True
        Me.LayoutControlGroup5.GroupBordersVisible = False
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(420, 350)
        Me.LayoutControlGroup5.Text = "LayoutControlGroup5"
        Me.LayoutControlGroup5.TextVisible = False
        '
        'LayoutControlGroup6
        '
        Me.LayoutControlGroup6.CustomizationFormText = "LayoutControlGroup6"
        Me.LayoutControlGroup6.Location = New System.Drawing.Point(0, 350)
        Me.LayoutControlGroup6.Name = "LayoutControlGroup6"
        Me.LayoutControlGroup6.Size = New System.Drawing.Size(420, 151)
        Me.LayoutControlGroup6.Text = "LayoutControlGroup6"
        Me.LayoutControlGroup6.TextVisible = False
        '
        'IDContratoComboBoxEdit
        '
        Me.IDContratoComboBoxEdit.Location = New System.Drawing.Point(119, 12)
        Me.IDContratoComboBoxEdit.MenuManager = Me.RibbonControl
        Me.IDContratoComboBoxEdit.Name = "IDContratoComboBoxEdit"
        Me.IDContratoComboBoxEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.IDContratoComboBoxEdit.Properties.DropDownRows = 10
        Me.IDContratoComboBoxEdit.Size = New System.Drawing.Size(289, 20)
        Me.IDContratoComboBoxEdit.StyleController = Me.DataLayoutControl1
        Me.IDContratoComboBoxEdit.TabIndex = 4
        '
        'Vehiculo_TipoComboBoxEdit
        '
        Me.Vehiculo_TipoComboBoxEdit.EditValue = ""
        Me.Vehiculo_TipoComboBoxEdit.Location = New System.Drawing.Point(137, 116)
        Me.Vehiculo_TipoComboBoxEdit.MenuManager = Me.RibbonControl
        Me.Vehiculo_TipoComboBoxEdit.Name = "Vehiculo_TipoComboBoxEdit"
        Me.Vehiculo_TipoComboBoxEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Vehiculo_TipoComboBoxEdit.Properties.Items.AddRange(New Object() {"CARRO", "MOTO"})
        Me.Vehiculo_TipoComboBoxEdit.Size = New System.Drawing.Size(265, 20)
        Me.Vehiculo_TipoComboBoxEdit.StyleController = Me.DataLayoutControl1
        Me.Vehiculo_TipoComboBoxEdit.TabIndex = 28
        '
        'LunesCheckEdit
        '
        Me.LunesCheckEdit.Location = New System.Drawing.Point(105, 116)
        Me.LunesCheckEdit.MenuManager = Me.RibbonControl
        Me.LunesCheckEdit.Name = "LunesCheckEdit"
        Me.LunesCheckEdit.Properties.Caption = "Lunes"
        Me.LunesCheckEdit.Size = New System.Drawing.Size(303, 19)
        Me.LunesCheckEdit.StyleController = Me.DataLayoutControl1
        Me.LunesCheckEdit.TabIndex = 5
        '
        'MartesCheckEdit
        '
        Me.MartesCheckEdit.Location = New System.Drawing.Point(105, 139)
        Me.MartesCheckEdit.MenuManager = Me.RibbonControl
        Me.MartesCheckEdit.Name = "MartesCheckEdit"
        Me.MartesCheckEdit.Properties.Caption = "Martes"
        Me.MartesCheckEdit.Size = New System.Drawing.Size(303, 19)
        Me.MartesCheckEdit.StyleController = Me.DataLayoutControl1
        Me.MartesCheckEdit.TabIndex = 6
        '
        'MiercolesCheckEdit
        '
        Me.MiercolesCheckEdit.Location = New System.Drawing.Point(105, 162)
        Me.MiercolesCheckEdit.MenuManager = Me.RibbonControl
        Me.MiercolesCheckEdit.Name = "MiercolesCheckEdit"
        Me.MiercolesCheckEdit.Properties.Caption = "Miercoles"
        Me.MiercolesCheckEdit.Size = New System.Drawing.Size(303, 19)
        Me.MiercolesCheckEdit.StyleController = Me.DataLayoutControl1
        Me.MiercolesCheckEdit.TabIndex = 7
        '
        'JuevesCheckEdit
        '
        Me.JuevesCheckEdit.Location = New System.Drawing.Point(105, 185)
        Me.JuevesCheckEdit.MenuManager = Me.RibbonControl
        Me.JuevesCheckEdit.Name = "JuevesCheckEdit"
        Me.JuevesCheckEdit.Properties.Caption = "Jueves"
        Me.JuevesCheckEdit.Size = New System.Drawing.Size(303, 19)
        Me.JuevesCheckEdit.StyleController = Me.DataLayoutControl1
        Me.JuevesCheckEdit.TabIndex = 8
        '
        'ViernesCheckEdit
        '
        Me.ViernesCheckEdit.Location = New System.Drawing.Point(105, 208)
        Me.ViernesCheckEdit.MenuManager = Me.RibbonControl
        Me.ViernesCheckEdit.Name = "ViernesCheckEdit"
        Me.ViernesCheckEdit.Properties.Caption = "Viernes"
        Me.ViernesCheckEdit.Size = New System.Drawing.Size(303, 19)
        Me.ViernesCheckEdit.StyleController = Me.DataLayoutControl1
        Me.ViernesCheckEdit.TabIndex = 9
        '
        'SabadoCheckEdit
        '
        Me.SabadoCheckEdit.Location = New System.Drawing.Point(105, 231)
        Me.SabadoCheckEdit.MenuManager = Me.RibbonControl
        Me.SabadoCheckEdit.Name = "SabadoCheckEdit"
        Me.SabadoCheckEdit.Properties.Caption = "Sabado"
        Me.SabadoCheckEdit.Size = New System.Drawing.Size(303, 19)
        Me.SabadoCheckEdit.StyleController = Me.DataLayoutControl1
        Me.SabadoCheckEdit.TabIndex = 10
        '
        'DomingoCheckEdit
        '
        Me.DomingoCheckEdit.Location = New System.Drawing.Point(105, 254)
        Me.DomingoCheckEdit.MenuManager = Me.RibbonControl
        Me.DomingoCheckEdit.Name = "DomingoCheckEdit"
        Me.DomingoCheckEdit.Properties.Caption = "Domingo"
        Me.DomingoCheckEdit.Size = New System.Drawing.Size(303, 19)
        Me.DomingoCheckEdit.StyleController = Me.DataLayoutControl1
        Me.DomingoCheckEdit.TabIndex = 11
        '
        'HorarioEntradaTimeEdit
        '
        Me.HorarioEntradaTimeEdit.EditValue = New Date(2008, 1, 11, 0, 0, 0, 0)
        Me.HorarioEntradaTimeEdit.Location = New System.Drawing.Point(137, 284)
        Me.HorarioEntradaTimeEdit.MenuManager = Me.RibbonControl
        Me.HorarioEntradaTimeEdit.Name = "HorarioEntradaTimeEdit"
        Me.HorarioEntradaTimeEdit.Properties.DisplayFormat.FormatString = "t"
        Me.HorarioEntradaTimeEdit.Properties.EditFormat.FormatString = "HH:mm"
        Me.HorarioEntradaTimeEdit.Properties.EditMask = "HH:mm"
        Me.HorarioEntradaTimeEdit.Size = New System.Drawing.Size(271, 20)
        Me.HorarioEntradaTimeEdit.StyleController = Me.DataLayoutControl1
        Me.HorarioEntradaTimeEdit.TabIndex = 12
        '
        'HorarioSalidaTimeEdit
        '
        Me.HorarioSalidaTimeEdit.EditValue = New Date(2008, 1, 11, 0, 0, 0, 0)
        Me.HorarioSalidaTimeEdit.Location = New System.Drawing.Point(137, 308)
        Me.HorarioSalidaTimeEdit.MenuManager = Me.RibbonControl
        Me.HorarioSalidaTimeEdit.Name = "HorarioSalidaTimeEdit"
        Me.HorarioSalidaTimeEdit.Properties.DisplayFormat.FormatString = "t"
        Me.HorarioSalidaTimeEdit.Properties.EditFormat.FormatString = "t"
        Me.HorarioSalidaTimeEdit.Properties.EditMask = "t"
        Me.HorarioSalidaTimeEdit.Size = New System.Drawing.Size(271, 20)
        Me.HorarioSalidaTimeEdit.StyleController = Me.DataLayoutControl1
        Me.HorarioSalidaTimeEdit.TabIndex = 13
        '
        'LayoutControlGroup7
        '
        Me.LayoutControlGroup7.AppearanceGroup.Options.UseTextOptions = True
        Me.LayoutControlGroup7.AppearanceGroup.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlGroup7.CustomizationFormText = "Horarios de Visita"
        Me.LayoutControlGroup7.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.LayoutControlGroup7.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForLunes, Me.ItemForMartes, Me.ItemForMiercoles, Me.ItemForJueves, Me.ItemForViernes, Me.ItemForSabado, Me.ItemForDomingo, Me.ItemForHorarioEntrada, Me.ItemForHorarioSalida})
        Me.LayoutControlGroup7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup7.Name = "LayoutControlGroup7"
        Me.LayoutControlGroup7.Size = New System.Drawing.Size(355, 543)
        Me.LayoutControlGroup7.Text = "Horarios de Visita"
        '
        'ItemForLunes
        '
        Me.ItemForLunes.Control = Me.LunesCheckEdit
        Me.ItemForLunes.CustomizationFormText = "Lunes"
        Me.ItemForLunes.Location = New System.Drawing.Point(0, 0)
        Me.ItemForLunes.Name = "ItemForLunes"
        Me.ItemForLunes.Size = New System.Drawing.Size(407, 23)
        Me.ItemForLunes.Text = "Lunes"
        Me.ItemForLunes.TextSize = New System.Drawing.Size(98, 13)
        '
        'ItemForMartes
        '
        Me.ItemForMartes.Control = Me.MartesCheckEdit
        Me.ItemForMartes.CustomizationFormText = "Martes"
        Me.ItemForMartes.Location = New System.Drawing.Point(0, 23)
        Me.ItemForMartes.Name = "ItemForMartes"
        Me.ItemForMartes.Size = New System.Drawing.Size(407, 23)
        Me.ItemForMartes.Text = "Martes"
        Me.ItemForMartes.TextSize = New System.Drawing.Size(98, 13)
        '
        'ItemForMiercoles
        '
        Me.ItemForMiercoles.Control = Me.MiercolesCheckEdit
        Me.ItemForMiercoles.CustomizationFormText = "Miercoles"
        Me.ItemForMiercoles.Location = New System.Drawing.Point(0, 46)
        Me.ItemForMiercoles.Name = "ItemForMiercoles"
        Me.ItemForMiercoles.Size = New System.Drawing.Size(407, 23)
        Me.ItemForMiercoles.Text = "Miercoles"
        Me.ItemForMiercoles.TextSize = New System.Drawing.Size(98, 13)
        '
        'ItemForJueves
        '
        Me.ItemForJueves.Control = Me.JuevesCheckEdit
        Me.ItemForJueves.CustomizationFormText = "Jueves"
        Me.ItemForJueves.Location = New System.Drawing.Point(0, 69)
        Me.ItemForJueves.Name = "ItemForJueves"
        Me.ItemForJueves.Size = New System.Drawing.Size(407, 23)
        Me.ItemForJueves.Text = "Jueves"
        Me.ItemForJueves.TextSize = New System.Drawing.Size(98, 13)
        '
        'ItemForViernes
        '
        Me.ItemForViernes.Control = Me.ViernesCheckEdit
        Me.ItemForViernes.CustomizationFormText = "Viernes"
        Me.ItemForViernes.Location = New System.Drawing.Point(0, 92)
        Me.ItemForViernes.Name = "ItemForViernes"
        Me.ItemForViernes.Size = New System.Drawing.Size(407, 23)
        Me.ItemForViernes.Text = "Viernes"
        Me.ItemForViernes.TextSize = New System.Drawing.Size(98, 13)
        '
        'ItemForSabado
        '
        Me.ItemForSabado.Control = Me.SabadoCheckEdit
        Me.ItemForSabado.CustomizationFormText = "Sabado"
        Me.ItemForSabado.Location = New System.Drawing.Point(0, 115)
        Me.ItemForSabado.Name = "ItemForSabado"
        Me.ItemForSabado.Size = New System.Drawing.Size(407, 23)
        Me.ItemForSabado.Text = "Sabado"
        Me.ItemForSabado.TextSize = New System.Drawing.Size(98, 13)
        '
        'ItemForDomingo
        '
        Me.ItemForDomingo.Control = Me.DomingoCheckEdit
        Me.ItemForDomingo.CustomizationFormText = "Domingo"
        Me.ItemForDomingo.Location = New System.Drawing.Point(0, 138)
        Me.ItemForDomingo.Name = "ItemForDomingo"
        Me.ItemForDomingo.Size = New System.Drawing.Size(407, 23)
        Me.ItemForDomingo.Text = "Domingo"
        Me.ItemForDomingo.TextSize = New System.Drawing.Size(98, 13)
        '
        'ItemForHorarioEntrada
        '
        Me.ItemForHorarioEntrada.Control = Me.HorarioEntradaTimeEdit
        Me.ItemForHorarioEntrada.CustomizationFormText = "Horario Entrada"
        Me.ItemForHorarioEntrada.Location = New System.Drawing.Point(0, 168)
        Me.ItemForHorarioEntrada.Name = "ItemForHorarioEntrada"
        Me.ItemForHorarioEntrada.Size = New System.Drawing.Size(407, 24)
        Me.ItemForHorarioEntrada.Text = "Horario Entrada"
        Me.ItemForHorarioEntrada.TextSize = New System.Drawing.Size(98, 13)
        '
        'ItemForHorarioSalida
        '
        Me.ItemForHorarioSalida.Control = Me.HorarioSalidaTimeEdit
        Me.ItemForHorarioSalida.CustomizationFormText = "H. Salida"
        Me.ItemForHorarioSalida.Location = New System.Drawing.Point(0, 192)
        Me.ItemForHorarioSalida.Name = "ItemForHorarioSalida"
        Me.ItemForHorarioSalida.Size = New System.Drawing.Size(407, 24)
        Me.ItemForHorarioSalida.Text = "H. Salida"
        Me.ItemForHorarioSalida.TextSize = New System.Drawing.Size(98, 13)
        '
        'IDContrato2LookUpEdit
        '
        Me.IDContrato2LookUpEdit.Location = New System.Drawing.Point(137, 68)
        Me.IDContrato2LookUpEdit.MenuManager = Me.RibbonControl
        Me.IDContrato2LookUpEdit.Name = "IDContrato2LookUpEdit"
        Me.IDContrato2LookUpEdit.Properties.DropDownRows = 10
        Me.IDContrato2LookUpEdit.Properties.NullText = "[Seleccione...]"
        Me.IDContrato2LookUpEdit.Size = New System.Drawing.Size(265, 20)
        Me.IDContrato2LookUpEdit.StyleController = Me.DataLayoutControl1
        Me.IDContrato2LookUpEdit.TabIndex = 15
        '
        'ItemForIDContrato2
        '
        Me.ItemForIDContrato2.Control = Me.IDContrato2LookUpEdit
        Me.ItemForIDContrato2.CustomizationFormText = "ID Contrato Nomina:"
        Me.ItemForIDContrato2.Location = New System.Drawing.Point(0, 56)
        Me.ItemForIDContrato2.Name = "ItemForIDContrato2"
        Me.ItemForIDContrato2.Size = New System.Drawing.Size(412, 24)
        Me.ItemForIDContrato2.Text = "ID Contrato Nomina:"
        Me.ItemForIDContrato2.TextSize = New System.Drawing.Size(112, 13)
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Explorar"
        Me.BarButtonItem3.Id = 3
        Me.BarButtonItem3.LargeGlyph = My.Resources.Resources.autos2_32
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Mapa"
        Me.BarButtonItem4.Glyph = My.Resources.Resources.Location_16x16
        Me.BarButtonItem4.Id = 4
        Me.BarButtonItem4.LargeGlyph = My.Resources.Resources.Location_32x32
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup2.Text = "Seguimiento"
        '
        'StatusA
        '
        Me.StatusA.Edit = Me.RepositoryItemProgressBar1
        Me.StatusA.EditWidth = 120
        Me.StatusA.Id = 5
        Me.StatusA.Name = "StatusA"
        '
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        '
        'AuthorizedPersonForm
        '
        Me.ClientSize = New System.Drawing.Size(420, 569)
        Me.Controls.Add(Me.DataLayoutControl1)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Name = "AuthorizedPersonForm"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataLayoutControl1.ResumeLayout(False)
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeguridadDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SEGURIDADAutorizadosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDAutorizadoTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NombresTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApellidoPaternoTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApellidoMaternoTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArchivoFotoTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HuellaStrTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HuellaBinPictureEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmpresaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDSuiteTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaAltaDateEdit.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaAltaDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaBajaDateEdit.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaBajaDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoAutorizadoTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vehiculo_PlacaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vehiculo_MarcaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vehiculo_ModeloTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vehiculo_ColorTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreatedByTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreatedTimeDateEdit.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreatedTimeDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutorizadoPorTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutorizadoFechaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForArchivoFoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForHuellaStr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForHuellaBin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForIDSuite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForIDContrato, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForVehiculo_Tipo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForVehiculo_Placa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForVehiculo_Marca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForVehiculo_Modelo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForVehiculo_Color, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForCreatedBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForCreatedTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForAutorizadoPor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForAutorizadoFecha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForNombres, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForApellidoPaterno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForApellidoMaterno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForIDAutorizado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForFechaAlta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForFechaBaja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForTipoAutorizado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDContratoComboBoxEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vehiculo_TipoComboBoxEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LunesCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MartesCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MiercolesCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JuevesCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViernesCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SabadoCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DomingoCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HorarioEntradaTimeEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HorarioSalidaTimeEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForLunes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForMartes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForMiercoles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForJueves, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForViernes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForSabado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForDomingo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForHorarioEntrada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForHorarioSalida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDContrato2LookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForIDContrato2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents SeguridadDS As ElraDor.SeguridadDS
    Friend WithEvents SEGURIDADAutorizadosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IDAutorizadoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NombresTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ApellidoPaternoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ApellidoMaternoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ArchivoFotoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents HuellaStrTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents HuellaBinPictureEdit As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents EmpresaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDSuiteTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaAltaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaBajaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents TipoAutorizadoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Vehiculo_PlacaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Vehiculo_MarcaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Vehiculo_ModeloTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Vehiculo_ColorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CreatedByTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CreatedTimeDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents AutorizadoPorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AutorizadoFechaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForArchivoFoto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForHuellaStr As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForHuellaBin As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDSuite As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDContrato As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForVehiculo_Tipo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForVehiculo_Placa As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForVehiculo_Marca As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForVehiculo_Modelo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForVehiculo_Color As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCreatedBy As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForCreatedTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAutorizadoPor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAutorizadoFecha As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForNombres As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForApellidoPaterno As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEmpresa As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForApellidoMaterno As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDAutorizado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaAlta As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaBaja As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTipoAutorizado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents IDContratoComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Vehiculo_TipoComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LunesCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents MartesCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents MiercolesCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents JuevesCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ViernesCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SabadoCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents DomingoCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents HorarioEntradaTimeEdit As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents HorarioSalidaTimeEdit As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForLunes As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForMartes As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForMiercoles As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForJueves As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForViernes As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForSabado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForDomingo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForHorarioEntrada As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForHorarioSalida As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents IDContrato2LookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ItemForIDContrato2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents StatusA As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
End Class
End Namespace
