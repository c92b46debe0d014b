Imports DevExpress.XtraBars
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PortalAdminForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SYSAVIA_Administracion As ElraDor.SYSAVIA_Administracion
    Friend WithEvents PortalPagesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents PortalFilesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Status As BarStaticItem
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDPage1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoPagina As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHTML As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colURL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDPagePrincipal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMenuName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPageName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaAgregado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaModificado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVisibleRoles As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVisibleUsuarios As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ChequeS_DIARIO1 As ElraDor.CHEQUES_DIARIO
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDFile As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVisibleRoles1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVisibleUsuarios1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colArchivoByte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMIME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDPage As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents FastColoredTextBox1 As FastColoredTextBoxNS.FastColoredTextBox
    Friend WithEvents DockPanel4 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PORTALMenusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDMenu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoMenu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreMenu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParentIDMenu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRedirectTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMostrarCondicion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImagenURL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGrupo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRutaFile As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
End Class
End Namespace
