Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel

Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FarmGroupPricingForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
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
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.DockManager1 = New DockManager(Me.components)
        Me.DockPanel2 = New DockPanel()
        Me.DockPanel2_Container = New ControlContainer()
        Me.GridControl1 = New GridControl()
        Me.GridView1 = New GridView()
        Me.DSFarm = New Global.ElraDor.DSFarm()
        Me.colIDGrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDLinea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDSal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDForma = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDGramaje = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDGobernador = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClaveGrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreGrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPPrecioVenta1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioPublico = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioPublicoNuevo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem3 = New BarButtonItem()
        Me.colPrecioPublicoNuevoFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FARMGruposBindingSource = New BindingSource(Me.components)
        Me.DockPanel1 = New DockPanel()
        Me.DockPanel1_Container = New ControlContainer()
        Me.BarButtonItem4 = New BarButtonItem()
        Me.BarButtonItem5 = New BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.GridControl2 = New GridControl()
        Me.GridView2 = New GridView()
        Me.FARMGruposProgramacionPreciosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDGrupoPrecio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDGrupo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaAplicacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstado1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioVenta1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaProgramacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComentario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrigen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioPublicoNuevo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioPublico1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioComentario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioOrigen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClaveGrupo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreGrupo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New BarManager(Me.components)
        Me.Bar2 = New Bar()
        Me.BarButtonItem7 = New BarButtonItem()
        Me.barDockControlTop = New BarDockControl()
        Me.barDockControlBottom = New BarDockControl()
        Me.barDockControlLeft = New BarDockControl()
        Me.barDockControlRight = New BarDockControl()
        Me.Status = New BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTagData = New DevExpress.XtraGrid.Columns.GridColumn()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem7, Me.Status})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem5)
        Me.Bar2.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.Status.Caption = "Status"
        Me.Status.Edit = Me.RepositoryItemProgressBar1
        Me.RibbonStatusBar.ItemLinks.Add(Me.Status)
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.BarManager1.Form = Me
        Me.BarManager1.Bars.Add(Me.Bar2)
        Me.DockManager1.Form = Me
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar2.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.FARMGruposBindingSource.DataMember = "FARM_Grupos"
        Me.FARMGruposBindingSource.DataSource = Me.DSFarm
        Me.FARMGruposProgramacionPreciosBindingSource.DataSource = Me.DSFarm
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.FARMGruposBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.FARMGruposProgramacionPreciosBindingSource
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.Add(Me.GridView2)
        Me.GridView2.GridControl = Me.GridControl2
        Me.RibbonControl.RepositoryItems.Add(Me.RepositoryItemProgressBar1)
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDGrupo, Me.colIDLinea, Me.colIDSal, Me.colIDForma, Me.colIDGramaje, Me.colIDGobernador, Me.colClaveGrupo, Me.colNombreGrupo, Me.colEstado, Me.colPPrecioVenta1, Me.colPrecioPublico, Me.colPrecioPublicoNuevo, Me.colPrecioPublicoNuevoFecha})
        Me.colIDGrupo.FieldName = "IDGrupo"
        Me.colIDGrupo.Visible = True
        Me.colIDLinea.FieldName = "IDLinea"
        Me.colIDLinea.Visible = True
        Me.colIDSal.FieldName = "IDSal"
        Me.colIDSal.Visible = True
        Me.colIDForma.FieldName = "IDForma"
        Me.colIDForma.Visible = True
        Me.colIDGramaje.FieldName = "IDGramaje"
        Me.colIDGramaje.Visible = True
        Me.colIDGobernador.FieldName = "IDGobernador"
        Me.colIDGobernador.Visible = True
        Me.colClaveGrupo.FieldName = "ClaveGrupo"
        Me.colClaveGrupo.Visible = True
        Me.colNombreGrupo.FieldName = "NombreGrupo"
        Me.colNombreGrupo.Visible = True
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.Visible = True
        Me.colPPrecioVenta1.FieldName = "PPrecioVenta1"
        Me.colPPrecioVenta1.Visible = True
        Me.colPrecioPublico.FieldName = "PrecioPublico"
        Me.colPrecioPublico.Visible = True
        Me.colPrecioPublicoNuevo.FieldName = "PrecioPublicoNuevo"
        Me.colPrecioPublicoNuevo.Visible = True
        Me.colPrecioPublicoNuevoFecha.FieldName = "PrecioPublicoNuevoFecha"
        Me.colPrecioPublicoNuevoFecha.Visible = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDGrupoPrecio, Me.colIDGrupo1, Me.colFechaAplicacion, Me.colEstado1, Me.colPrecioVenta1, Me.colIDUser, Me.colFechaProgramacion, Me.colComentario, Me.colOrigen, Me.colPrecioPublicoNuevo1, Me.colPrecioPublico1, Me.colPrecioComentario, Me.colPrecioOrigen, Me.colClaveGrupo1, Me.colNombreGrupo1, Me.GridColumn1, Me.GridColumn2, Me.colTagData})
        Me.colIDGrupoPrecio.FieldName = "IDGrupoPrecio"
        Me.colIDGrupoPrecio.Visible = True
        Me.colIDGrupo1.FieldName = "IDGrupo"
        Me.colIDGrupo1.Visible = True
        Me.colFechaAplicacion.FieldName = "FechaAplicacion"
        Me.colFechaAplicacion.Visible = True
        Me.colEstado1.FieldName = "Estado"
        Me.colEstado1.Visible = True
        Me.colPrecioVenta1.FieldName = "PrecioVenta1"
        Me.colPrecioVenta1.Visible = True
        Me.colIDUser.FieldName = "IDUser"
        Me.colIDUser.Visible = True
        Me.colFechaProgramacion.FieldName = "FechaProgramacion"
        Me.colFechaProgramacion.Visible = True
        Me.colComentario.FieldName = "Comentario"
        Me.colComentario.Visible = True
        Me.colOrigen.FieldName = "Origen"
        Me.colOrigen.Visible = True
        Me.colPrecioPublicoNuevo1.FieldName = "PrecioPublicoNuevo"
        Me.colPrecioPublicoNuevo1.Visible = True
        Me.colPrecioPublico1.FieldName = "PrecioPublico"
        Me.colPrecioPublico1.Visible = True
        Me.colPrecioComentario.FieldName = "PrecioComentario"
        Me.colPrecioComentario.Visible = True
        Me.colPrecioOrigen.FieldName = "PrecioOrigen"
        Me.colPrecioOrigen.Visible = True
        Me.colClaveGrupo1.FieldName = "ClaveGrupo"
        Me.colClaveGrupo1.Visible = True
        Me.colNombreGrupo1.FieldName = "NombreGrupo"
        Me.colNombreGrupo1.Visible = True
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn2.Caption = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.colTagData.FieldName = "TagData"
        Me.colTagData.Visible = True
        Me.DockPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2.Text = "DockPanel2"
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel1.Width = 300
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2_Container.Controls.Add(Me.GridControl1)
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1_Container.Controls.Add(Me.GridControl2)
        Me.DockPanel1_Container.Controls.Add(Me.StandaloneBarDockControl1)
        '
        'FarmGroupPricingForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "FarmGroupPricingForm"
        Me.Text = "FarmGroupPricingForm"
    End Sub
    Friend WithEvents DockManager1 As DockManager
    Friend WithEvents DockPanel2 As DockPanel
    Friend WithEvents DockPanel2_Container As ControlContainer
    Friend WithEvents GridControl1 As GridControl
    Friend WithEvents GridView1 As GridView
    Friend WithEvents DSFarm As Global.ElraDor.DSFarm
    Friend WithEvents colIDGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDLinea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDSal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDForma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDGramaje As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDGobernador As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClaveGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPrecioVenta1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioPublico As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioPublicoNuevo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem3 As BarButtonItem
    Friend WithEvents colPrecioPublicoNuevoFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FARMGruposBindingSource As BindingSource
    Friend WithEvents DockPanel1 As DockPanel
    Friend WithEvents DockPanel1_Container As ControlContainer
    Friend WithEvents BarButtonItem4 As BarButtonItem
    Friend WithEvents BarButtonItem5 As BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents GridControl2 As GridControl
    Friend WithEvents GridView2 As GridView
    Friend WithEvents FARMGruposProgramacionPreciosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDGrupoPrecio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDGrupo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaAplicacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioVenta1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaProgramacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComentario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrigen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioPublicoNuevo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioPublico1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioComentario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioOrigen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClaveGrupo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreGrupo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As BarManager
    Friend WithEvents Bar2 As Bar
    Friend WithEvents BarButtonItem7 As BarButtonItem
    Friend WithEvents barDockControlTop As BarDockControl
    Friend WithEvents barDockControlBottom As BarDockControl
    Friend WithEvents barDockControlLeft As BarDockControl
    Friend WithEvents barDockControlRight As BarDockControl
    Friend WithEvents Status As BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTagData As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
