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
