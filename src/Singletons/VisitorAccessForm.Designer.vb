Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VisitorAccessForm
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.SeguridadDS = New ElraDor.SeguridadDS()
        Me.SEGURIDADRegistrosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDEventoCasetaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NombresTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ApellidoPaternoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ApellidoMaternoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaEntradaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.FechaSalidaDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.IdentificacionNumeroTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IdentificacionArchivoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Acompañante1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Acompañante2TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Acompañante3TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.VisitaPersonaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IDGafeteTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.VehiculoPlacaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.VehiculoModeloTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForIDEventoCaseta = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDSuite = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNombres = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForApellidoPaterno = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForApellidoMaterno = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaEntrada = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForFechaSalida = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTipoEvento = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIdentificacionTipo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIdentificacionNumero = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIdentificacionArchivo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAcompañante1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAcompañante2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForAcompañante3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForVisitaMotivo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForVisitaPersona = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDGafete = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForVehiculoTipo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForVehiculoPlaca = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForVehiculoMarca = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForVehiculoModelo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForVehiculoColor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.TipoEventoComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.IdentificacionTipoComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.VehiculoTipoComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.VehiculoColorComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.VehiculoMarcaComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.IDSuiteLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.VisitaMotivoComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ProcedenciaNombreTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ItemForProcedencia = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForProcedenciaNombre = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ProcedenciaComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.SuspendLayout()
        '
        'SeguridadDS
        '
        Me.SeguridadDS.DataSetName = "SeguridadDS"
        Me.SeguridadDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3, Me.RibbonPageGroup4})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem5})
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8})
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Controls.Add(Me.IDEventoCasetaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NombresTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ApellidoPaternoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ApellidoMaternoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaEntradaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.FechaSalidaDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IdentificacionNumeroTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IdentificacionArchivoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Acompañante1TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Acompañante2TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.Acompañante3TextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.VisitaPersonaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDGafeteTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.VehiculoPlacaTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.VehiculoModeloTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TipoEventoComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IdentificacionTipoComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.VehiculoTipoComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.VehiculoColorComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.VehiculoMarcaComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.IDSuiteLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.VisitaMotivoComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ProcedenciaNombreTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ProcedenciaComboBoxEdit)
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForIDEventoCaseta, Me.ItemForNombres, Me.ItemForApellidoPaterno, Me.ItemForApellidoMaterno, Me.ItemForFechaEntrada, Me.ItemForFechaSalida, Me.ItemForIdentificacionNumero, Me.ItemForIdentificacionArchivo, Me.ItemForAcompañante1, Me.ItemForAcompañante2, Me.ItemForAcompañante3, Me.ItemForVisitaPersona, Me.ItemForIDGafete, Me.ItemForVehiculoPlaca, Me.ItemForVehiculoModelo, Me.ItemForTipoEvento, Me.ItemForIdentificacionTipo, Me.ItemForVehiculoTipo, Me.ItemForVehiculoColor, Me.ItemForVehiculoMarca, Me.ItemForIDSuite, Me.ItemForVisitaMotivo, Me.ItemForProcedenciaNombre, Me.ItemForProcedencia})
        Me.ItemForIDEventoCaseta.Control = Me.IDEventoCasetaTextEdit
        Me.ItemForIDEventoCaseta.Location = New System.Drawing.Point(0, 0)
        Me.ItemForIDEventoCaseta.Name = "ItemForIDEventoCaseta"
        Me.ItemForIDEventoCaseta.Text = "IDEventoCaseta"
        Me.ItemForNombres.Control = Me.NombresTextEdit
        Me.ItemForNombres.Location = New System.Drawing.Point(0, 24)
        Me.ItemForNombres.Name = "ItemForNombres"
        Me.ItemForNombres.Text = "Nombres"
        Me.ItemForApellidoPaterno.Control = Me.ApellidoPaternoTextEdit
        Me.ItemForApellidoPaterno.Location = New System.Drawing.Point(0, 48)
        Me.ItemForApellidoPaterno.Name = "ItemForApellidoPaterno"
        Me.ItemForApellidoPaterno.Text = "ApellidoPaterno"
        Me.ItemForApellidoMaterno.Control = Me.ApellidoMaternoTextEdit
        Me.ItemForApellidoMaterno.Location = New System.Drawing.Point(0, 72)
        Me.ItemForApellidoMaterno.Name = "ItemForApellidoMaterno"
        Me.ItemForApellidoMaterno.Text = "ApellidoMaterno"
        Me.ItemForFechaEntrada.Control = Me.FechaEntradaDateEdit
        Me.ItemForFechaEntrada.Location = New System.Drawing.Point(0, 96)
        Me.ItemForFechaEntrada.Name = "ItemForFechaEntrada"
        Me.ItemForFechaEntrada.Text = "FechaEntrada"
        Me.ItemForFechaSalida.Control = Me.FechaSalidaDateEdit
        Me.ItemForFechaSalida.Location = New System.Drawing.Point(0, 120)
        Me.ItemForFechaSalida.Name = "ItemForFechaSalida"
        Me.ItemForFechaSalida.Text = "FechaSalida"
        Me.ItemForIdentificacionNumero.Control = Me.IdentificacionNumeroTextEdit
        Me.ItemForIdentificacionNumero.Location = New System.Drawing.Point(0, 144)
        Me.ItemForIdentificacionNumero.Name = "ItemForIdentificacionNumero"
        Me.ItemForIdentificacionNumero.Text = "IdentificacionNumero"
        Me.ItemForIdentificacionArchivo.Control = Me.IdentificacionArchivoTextEdit
        Me.ItemForIdentificacionArchivo.Location = New System.Drawing.Point(0, 168)
        Me.ItemForIdentificacionArchivo.Name = "ItemForIdentificacionArchivo"
        Me.ItemForIdentificacionArchivo.Text = "IdentificacionArchivo"
        Me.ItemForAcompañante1.Control = Me.Acompañante1TextEdit
        Me.ItemForAcompañante1.Location = New System.Drawing.Point(0, 192)
        Me.ItemForAcompañante1.Name = "ItemForAcompañante1"
        Me.ItemForAcompañante1.Text = "Acompañante1"
        Me.ItemForAcompañante2.Control = Me.Acompañante2TextEdit
        Me.ItemForAcompañante2.Location = New System.Drawing.Point(0, 216)
        Me.ItemForAcompañante2.Name = "ItemForAcompañante2"
        Me.ItemForAcompañante2.Text = "Acompañante2"
        Me.ItemForAcompañante3.Control = Me.Acompañante3TextEdit
        Me.ItemForAcompañante3.Location = New System.Drawing.Point(0, 240)
        Me.ItemForAcompañante3.Name = "ItemForAcompañante3"
        Me.ItemForAcompañante3.Text = "Acompañante3"
        Me.ItemForVisitaPersona.Control = Me.VisitaPersonaTextEdit
        Me.ItemForVisitaPersona.Location = New System.Drawing.Point(0, 264)
        Me.ItemForVisitaPersona.Name = "ItemForVisitaPersona"
        Me.ItemForVisitaPersona.Text = "VisitaPersona"
        Me.ItemForIDGafete.Control = Me.IDGafeteTextEdit
        Me.ItemForIDGafete.Location = New System.Drawing.Point(0, 288)
        Me.ItemForIDGafete.Name = "ItemForIDGafete"
        Me.ItemForIDGafete.Text = "IDGafete"
        Me.ItemForVehiculoPlaca.Control = Me.VehiculoPlacaTextEdit
        Me.ItemForVehiculoPlaca.Location = New System.Drawing.Point(0, 312)
        Me.ItemForVehiculoPlaca.Name = "ItemForVehiculoPlaca"
        Me.ItemForVehiculoPlaca.Text = "VehiculoPlaca"
        Me.ItemForVehiculoModelo.Control = Me.VehiculoModeloTextEdit
        Me.ItemForVehiculoModelo.Location = New System.Drawing.Point(0, 336)
        Me.ItemForVehiculoModelo.Name = "ItemForVehiculoModelo"
        Me.ItemForVehiculoModelo.Text = "VehiculoModelo"
        Me.ItemForTipoEvento.Control = Me.TipoEventoComboBoxEdit
        Me.ItemForTipoEvento.Location = New System.Drawing.Point(0, 360)
        Me.ItemForTipoEvento.Name = "ItemForTipoEvento"
        Me.ItemForTipoEvento.Text = "TipoEvento"
        Me.ItemForIdentificacionTipo.Control = Me.IdentificacionTipoComboBoxEdit
        Me.ItemForIdentificacionTipo.Location = New System.Drawing.Point(0, 384)
        Me.ItemForIdentificacionTipo.Name = "ItemForIdentificacionTipo"
        Me.ItemForIdentificacionTipo.Text = "IdentificacionTipo"
        Me.ItemForVehiculoTipo.Control = Me.VehiculoTipoComboBoxEdit
        Me.ItemForVehiculoTipo.Location = New System.Drawing.Point(0, 408)
        Me.ItemForVehiculoTipo.Name = "ItemForVehiculoTipo"
        Me.ItemForVehiculoTipo.Text = "VehiculoTipo"
        Me.ItemForVehiculoColor.Control = Me.VehiculoColorComboBoxEdit
        Me.ItemForVehiculoColor.Location = New System.Drawing.Point(0, 432)
        Me.ItemForVehiculoColor.Name = "ItemForVehiculoColor"
        Me.ItemForVehiculoColor.Text = "VehiculoColor"
        Me.ItemForVehiculoMarca.Control = Me.VehiculoMarcaComboBoxEdit
        Me.ItemForVehiculoMarca.Location = New System.Drawing.Point(0, 456)
        Me.ItemForVehiculoMarca.Name = "ItemForVehiculoMarca"
        Me.ItemForVehiculoMarca.Text = "VehiculoMarca"
        Me.ItemForIDSuite.Control = Me.IDSuiteLookUpEdit
        Me.ItemForIDSuite.Location = New System.Drawing.Point(0, 480)
        Me.ItemForIDSuite.Name = "ItemForIDSuite"
        Me.ItemForIDSuite.Text = "IDSuite"
        Me.ItemForVisitaMotivo.Control = Me.VisitaMotivoComboBoxEdit
        Me.ItemForVisitaMotivo.Location = New System.Drawing.Point(0, 504)
        Me.ItemForVisitaMotivo.Name = "ItemForVisitaMotivo"
        Me.ItemForVisitaMotivo.Text = "VisitaMotivo"
        Me.ItemForProcedenciaNombre.Control = Me.ProcedenciaNombreTextEdit
        Me.ItemForProcedenciaNombre.Location = New System.Drawing.Point(0, 528)
        Me.ItemForProcedenciaNombre.Name = "ItemForProcedenciaNombre"
        Me.ItemForProcedenciaNombre.Text = "ProcedenciaNombre"
        Me.ItemForProcedencia.Control = Me.ProcedenciaComboBoxEdit
        Me.ItemForProcedencia.Location = New System.Drawing.Point(0, 552)
        Me.ItemForProcedencia.Name = "ItemForProcedencia"
        Me.ItemForProcedencia.Text = "Procedencia"
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        Me.IDEventoCasetaTextEdit.Name = "IDEventoCasetaTextEdit"
        Me.NombresTextEdit.Name = "NombresTextEdit"
        Me.ApellidoPaternoTextEdit.Name = "ApellidoPaternoTextEdit"
        Me.ApellidoMaternoTextEdit.Name = "ApellidoMaternoTextEdit"
        Me.FechaEntradaDateEdit.Name = "FechaEntradaDateEdit"
        Me.FechaSalidaDateEdit.Name = "FechaSalidaDateEdit"
        Me.IdentificacionNumeroTextEdit.Name = "IdentificacionNumeroTextEdit"
        Me.IdentificacionArchivoTextEdit.Name = "IdentificacionArchivoTextEdit"
        Me.Acompañante1TextEdit.Name = "Acompañante1TextEdit"
        Me.Acompañante2TextEdit.Name = "Acompañante2TextEdit"
        Me.Acompañante3TextEdit.Name = "Acompañante3TextEdit"
        Me.VisitaPersonaTextEdit.Name = "VisitaPersonaTextEdit"
        Me.IDGafeteTextEdit.Name = "IDGafeteTextEdit"
        Me.VehiculoPlacaTextEdit.Name = "VehiculoPlacaTextEdit"
        Me.VehiculoModeloTextEdit.Name = "VehiculoModeloTextEdit"
        Me.TipoEventoComboBoxEdit.Name = "TipoEventoComboBoxEdit"
        Me.IdentificacionTipoComboBoxEdit.Name = "IdentificacionTipoComboBoxEdit"
        Me.VehiculoTipoComboBoxEdit.Name = "VehiculoTipoComboBoxEdit"
        Me.VehiculoColorComboBoxEdit.Name = "VehiculoColorComboBoxEdit"
        Me.VehiculoMarcaComboBoxEdit.Name = "VehiculoMarcaComboBoxEdit"
        Me.IDSuiteLookUpEdit.Name = "IDSuiteLookUpEdit"
        Me.VisitaMotivoComboBoxEdit.Name = "VisitaMotivoComboBoxEdit"
        Me.ProcedenciaNombreTextEdit.Name = "ProcedenciaNombreTextEdit"
        Me.ProcedenciaComboBoxEdit.Name = "ProcedenciaComboBoxEdit"
        '
        'VisitorAccessForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.DataLayoutControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "VisitorAccessForm"
        Me.Text = "VisitorAccessForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents SeguridadDS As ElraDor.SeguridadDS
    Friend WithEvents SEGURIDADRegistrosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IDEventoCasetaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NombresTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ApellidoPaternoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ApellidoMaternoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaEntradaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaSalidaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents IdentificacionNumeroTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IdentificacionArchivoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Acompañante1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Acompañante2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Acompañante3TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VisitaPersonaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDGafeteTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VehiculoPlacaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VehiculoModeloTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDEventoCaseta As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDSuite As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNombres As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForApellidoPaterno As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForApellidoMaterno As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaEntrada As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForFechaSalida As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTipoEvento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIdentificacionTipo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIdentificacionNumero As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIdentificacionArchivo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAcompañante1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAcompañante2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAcompañante3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForVisitaMotivo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForVisitaPersona As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDGafete As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForVehiculoTipo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForVehiculoPlaca As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForVehiculoMarca As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForVehiculoModelo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForVehiculoColor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents TipoEventoComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents IdentificacionTipoComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents VehiculoTipoComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents VehiculoColorComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents VehiculoMarcaComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents IDSuiteLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents VisitaMotivoComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ProcedenciaNombreTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForProcedencia As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForProcedenciaNombre As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ProcedenciaComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
