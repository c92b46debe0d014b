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
