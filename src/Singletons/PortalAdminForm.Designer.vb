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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.SYSAVIA_Administracion = New ElraDor.SYSAVIA_Administracion()
        Me.PortalPagesBindingSource = New System.Windows.Forms.BindingSource()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.PortalFilesBindingSource = New System.Windows.Forms.BindingSource()
        Me.Status = New BarStaticItem()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIDPage1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoPagina = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHTML = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colURL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDPagePrincipal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMenuName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPageName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaAgregado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaModificado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVisibleRoles = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVisibleUsuarios = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ChequeS_DIARIO1 = New ElraDor.CHEQUES_DIARIO()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIDFile = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcion1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVisibleRoles1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVisibleUsuarios1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colArchivoByte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMIME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDPage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.FastColoredTextBox1 = New FastColoredTextBoxNS.FastColoredTextBox()
        Me.DockPanel4 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel4_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PORTALMenusBindingSource = New System.Windows.Forms.BindingSource()
        Me.colIDMenu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoMenu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreMenu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParentIDMenu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRedirectTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMostrarCondicion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImagenURL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrupo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRutaFile = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.SuspendLayout()
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'Status
        '
        Me.Status.Caption = "Status"
        Me.Status.Name = "Status"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.Status})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.Status)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        '
        'SYSAVIA_Administracion
        '
        Me.SYSAVIA_Administracion.DataSetName = "SYSAVIA_Administracion"
        '
        'ChequeS_DIARIO1
        '
        Me.ChequeS_DIARIO1.DataSetName = "CHEQUES_DIARIO"
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDPage1, Me.colTipoPagina, Me.colHTML, Me.colURL, Me.colIDPagePrincipal, Me.colMenuName, Me.colPageName, Me.colDescripcion, Me.colFechaAgregado, Me.colFechaModificado, Me.colVisibleRoles, Me.colVisibleUsuarios, Me.colGrupo})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDFile, Me.colDescripcion1, Me.colFecha, Me.colIDUser, Me.colVisibleRoles1, Me.colVisibleUsuarios1, Me.colArchivoByte, Me.colMIME, Me.colIDPage})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'GridControl3
        '
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDMenu, Me.colTipoMenu, Me.colNombreMenu, Me.colParentIDMenu, Me.colRedirectTo, Me.colMostrarCondicion, Me.colImagenURL, Me.colGrupo1, Me.colRutaFile})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        '
        'colIDPage1
        '
        Me.colIDPage1.FieldName = "IDPage1"
        Me.colIDPage1.Name = "colIDPage1"
        Me.colIDPage1.Visible = True
        Me.colIDPage1.VisibleIndex = 0
        '
        'colTipoPagina
        '
        Me.colTipoPagina.FieldName = "TipoPagina"
        Me.colTipoPagina.Name = "colTipoPagina"
        Me.colTipoPagina.Visible = True
        Me.colTipoPagina.VisibleIndex = 1
        '
        'colHTML
        '
        Me.colHTML.FieldName = "HTML"
        Me.colHTML.Name = "colHTML"
        Me.colHTML.Visible = True
        Me.colHTML.VisibleIndex = 2
        '
        'colURL
        '
        Me.colURL.FieldName = "URL"
        Me.colURL.Name = "colURL"
        Me.colURL.Visible = True
        Me.colURL.VisibleIndex = 3
        '
        'colIDPagePrincipal
        '
        Me.colIDPagePrincipal.FieldName = "IDPagePrincipal"
        Me.colIDPagePrincipal.Name = "colIDPagePrincipal"
        Me.colIDPagePrincipal.Visible = True
        Me.colIDPagePrincipal.VisibleIndex = 4
        '
        'colMenuName
        '
        Me.colMenuName.FieldName = "MenuName"
        Me.colMenuName.Name = "colMenuName"
        Me.colMenuName.Visible = True
        Me.colMenuName.VisibleIndex = 5
        '
        'colPageName
        '
        Me.colPageName.FieldName = "PageName"
        Me.colPageName.Name = "colPageName"
        Me.colPageName.Visible = True
        Me.colPageName.VisibleIndex = 6
        '
        'colDescripcion
        '
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 7
        '
        'colFechaAgregado
        '
        Me.colFechaAgregado.FieldName = "FechaAgregado"
        Me.colFechaAgregado.Name = "colFechaAgregado"
        Me.colFechaAgregado.Visible = True
        Me.colFechaAgregado.VisibleIndex = 8
        '
        'colFechaModificado
        '
        Me.colFechaModificado.FieldName = "FechaModificado"
        Me.colFechaModificado.Name = "colFechaModificado"
        Me.colFechaModificado.Visible = True
        Me.colFechaModificado.VisibleIndex = 9
        '
        'colVisibleRoles
        '
        Me.colVisibleRoles.FieldName = "VisibleRoles"
        Me.colVisibleRoles.Name = "colVisibleRoles"
        Me.colVisibleRoles.Visible = True
        Me.colVisibleRoles.VisibleIndex = 10
        '
        'colVisibleUsuarios
        '
        Me.colVisibleUsuarios.FieldName = "VisibleUsuarios"
        Me.colVisibleUsuarios.Name = "colVisibleUsuarios"
        Me.colVisibleUsuarios.Visible = True
        Me.colVisibleUsuarios.VisibleIndex = 11
        '
        'colGrupo
        '
        Me.colGrupo.FieldName = "Grupo"
        Me.colGrupo.Name = "colGrupo"
        Me.colGrupo.Visible = True
        Me.colGrupo.VisibleIndex = 12
        '
        'colIDFile
        '
        Me.colIDFile.FieldName = "IDFile"
        Me.colIDFile.Name = "colIDFile"
        Me.colIDFile.Visible = True
        Me.colIDFile.VisibleIndex = 13
        '
        'colDescripcion1
        '
        Me.colDescripcion1.FieldName = "Descripcion1"
        Me.colDescripcion1.Name = "colDescripcion1"
        Me.colDescripcion1.Visible = True
        Me.colDescripcion1.VisibleIndex = 14
        '
        'colFecha
        '
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Name = "colFecha"
        Me.colFecha.Visible = True
        Me.colFecha.VisibleIndex = 15
        '
        'colIDUser
        '
        Me.colIDUser.FieldName = "IDUser"
        Me.colIDUser.Name = "colIDUser"
        Me.colIDUser.Visible = True
        Me.colIDUser.VisibleIndex = 16
        '
        'colVisibleRoles1
        '
        Me.colVisibleRoles1.FieldName = "VisibleRoles1"
        Me.colVisibleRoles1.Name = "colVisibleRoles1"
        Me.colVisibleRoles1.Visible = True
        Me.colVisibleRoles1.VisibleIndex = 17
        '
        'colVisibleUsuarios1
        '
        Me.colVisibleUsuarios1.FieldName = "VisibleUsuarios1"
        Me.colVisibleUsuarios1.Name = "colVisibleUsuarios1"
        Me.colVisibleUsuarios1.Visible = True
        Me.colVisibleUsuarios1.VisibleIndex = 18
        '
        'colArchivoByte
        '
        Me.colArchivoByte.FieldName = "ArchivoByte"
        Me.colArchivoByte.Name = "colArchivoByte"
        Me.colArchivoByte.Visible = True
        Me.colArchivoByte.VisibleIndex = 19
        '
        'colMIME
        '
        Me.colMIME.FieldName = "MIME"
        Me.colMIME.Name = "colMIME"
        Me.colMIME.Visible = True
        Me.colMIME.VisibleIndex = 20
        '
        'colIDPage
        '
        Me.colIDPage.FieldName = "IDPage"
        Me.colIDPage.Name = "colIDPage"
        Me.colIDPage.Visible = True
        Me.colIDPage.VisibleIndex = 21
        '
        'colIDMenu
        '
        Me.colIDMenu.FieldName = "IDMenu"
        Me.colIDMenu.Name = "colIDMenu"
        Me.colIDMenu.Visible = True
        Me.colIDMenu.VisibleIndex = 22
        '
        'colTipoMenu
        '
        Me.colTipoMenu.FieldName = "TipoMenu"
        Me.colTipoMenu.Name = "colTipoMenu"
        Me.colTipoMenu.Visible = True
        Me.colTipoMenu.VisibleIndex = 23
        '
        'colNombreMenu
        '
        Me.colNombreMenu.FieldName = "NombreMenu"
        Me.colNombreMenu.Name = "colNombreMenu"
        Me.colNombreMenu.Visible = True
        Me.colNombreMenu.VisibleIndex = 24
        '
        'colParentIDMenu
        '
        Me.colParentIDMenu.FieldName = "ParentIDMenu"
        Me.colParentIDMenu.Name = "colParentIDMenu"
        Me.colParentIDMenu.Visible = True
        Me.colParentIDMenu.VisibleIndex = 25
        '
        'colRedirectTo
        '
        Me.colRedirectTo.FieldName = "RedirectTo"
        Me.colRedirectTo.Name = "colRedirectTo"
        Me.colRedirectTo.Visible = True
        Me.colRedirectTo.VisibleIndex = 26
        '
        'colMostrarCondicion
        '
        Me.colMostrarCondicion.FieldName = "MostrarCondicion"
        Me.colMostrarCondicion.Name = "colMostrarCondicion"
        Me.colMostrarCondicion.Visible = True
        Me.colMostrarCondicion.VisibleIndex = 27
        '
        'colImagenURL
        '
        Me.colImagenURL.FieldName = "ImagenURL"
        Me.colImagenURL.Name = "colImagenURL"
        Me.colImagenURL.Visible = True
        Me.colImagenURL.VisibleIndex = 28
        '
        'colGrupo1
        '
        Me.colGrupo1.FieldName = "Grupo1"
        Me.colGrupo1.Name = "colGrupo1"
        Me.colGrupo1.Visible = True
        Me.colGrupo1.VisibleIndex = 29
        '
        'colRutaFile
        '
        Me.colRutaFile.FieldName = "RutaFile"
        Me.colRutaFile.Name = "colRutaFile"
        Me.colRutaFile.Visible = True
        Me.colRutaFile.VisibleIndex = 30
        '
        'DockPanel3
        '
        Me.DockPanel3.Controls.Add(Me.DockPanel3_Container)
        '
        'DockPanel3_Container
        '
        Me.DockPanel3_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel3_Container.Name = "DockPanel3_Container"
        Me.DockPanel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel3.Name = "DockPanel3"
        Me.DockPanel3.Text = "DockPanel3"
        '
        'DockPanel2
        '
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.DockPanel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.Text = "DockPanel2"
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Text = "DockPanel1"
        '
        'DockPanel4
        '
        Me.DockPanel4.Controls.Add(Me.DockPanel4_Container)
        '
        'DockPanel4_Container
        '
        Me.DockPanel4_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel4_Container.Name = "DockPanel4_Container"
        Me.DockPanel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel4.Name = "DockPanel4"
        Me.DockPanel4.Text = "DockPanel4"
        '
        'panelContainer1
        '
        Me.panelContainer1.Dock = System.Windows.Forms.DockStyle.Left
        Me.panelContainer1.Name = "panelContainer1"
        Me.panelContainer1.Text = "panelContainer1"
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel3, Me.DockPanel2, Me.DockPanel1, Me.DockPanel4, Me.panelContainer1})
        '
        'FastColoredTextBox1
        '
        Me.FastColoredTextBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.FastColoredTextBox1.Name = "FastColoredTextBox1"
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridControl1.Width = 300
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridControl3.Width = 300
        '
        'PortalAdminForm
        '
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GridControl3)
        Me.Controls.Add(Me.panelContainer1)
        Me.Controls.Add(Me.DockPanel4)
        Me.Controls.Add(Me.FastColoredTextBox1)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.DockPanel3)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "PortalAdminForm"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "PortalAdminForm"
        Me.ResumeLayout(False)

    End Sub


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
