Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AuditoriaIncidenciasForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LectorCodigoBarraEdit = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridColumn23 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTipoAlmacen = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.SYSAVIA = New ElraDor.MbDataSet()
        Me.DetalleComprasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDProducto = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNombreProducto1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.AuditoriaBand = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colIDDocumento = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIDRef = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.StatusControl = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DocumentosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDDocumento1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstado2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreSucursal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.colCampo2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFecha1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.IncidenciasPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel4_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl6 = New DevExpress.XtraGrid.GridControl()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIDIncidencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProducto1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaIncidencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoIncidencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colObservaciones1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaSolventacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSolventadoPor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSolventacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCantidad3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DocumentosIncidenciasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.AlmacenesTodos = New System.Windows.Forms.BindingSource(Me.components)
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.UbicacionEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.colTipoAuditoria = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Status2 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colEscaneado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.StatusControl, Me.BarButtonItem3, Me.BarButtonItem5, Me.BarButtonItem4, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.Status2, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.Pages.Add(Me.RibbonPage2)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup3)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup4)
        Me.RibbonPage2.Groups.Add(Me.RibbonPageGroup5)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPage2.Text = "RibbonPage2"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem11)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem12)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem13)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem14)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        Me.RibbonPageGroup4.Text = "RibbonPageGroup4"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.StatusControl.Caption = "StatusControl"
        Me.StatusControl.Edit = Me.RepositoryItemProgressBar1
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem6.Caption = "BarButtonItem6"
        Me.BarButtonItem7.Caption = "BarButtonItem7"
        Me.BarButtonItem8.Caption = "BarButtonItem8"
        Me.BarButtonItem9.Caption = "BarButtonItem9"
        Me.BarButtonItem10.Caption = "BarButtonItem10"
        Me.BarButtonItem11.Caption = "BarButtonItem11"
        Me.Status2.Caption = "Status2"
        Me.BarButtonItem12.Caption = "BarButtonItem12"
        Me.BarButtonItem13.Caption = "BarButtonItem13"
        Me.BarButtonItem14.Caption = "BarButtonItem14"
        Me.RibbonStatusBar.ItemLinks.Add(Me.StatusControl)
        Me.RibbonStatusBar.ItemLinks.Add(Me.Status2)
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.DockManager1.Form = Me
        Me.DetalleComprasBindingSource.DataMember = "DetalleCompras"
        Me.DetalleComprasBindingSource.DataSource = Me.SYSAVIA
        Me.DocumentosBindingSource.DataMember = "Documentos"
        Me.DocumentosBindingSource.DataSource = Me.SYSAVIA
        Me.DocumentosIncidenciasBindingSource.DataMember = "Documentos_Incidencias"
        Me.DocumentosIncidenciasBindingSource.DataSource = Me.SYSAVIA
        Me.AlmacenesTodos.DataSource = Me.SYSAVIA
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.AlmacenesTodos
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.ViewCollection.Add(Me.GridView3)
        Me.GridView3.GridControl = Me.GridControl3
        '
        'GridControl5
        '
        Me.GridControl5.DataSource = Me.DetalleComprasBindingSource
        Me.GridControl5.MainView = Me.GridView5
        Me.GridControl5.ViewCollection.Add(Me.GridView5)
        Me.GridView5.GridControl = Me.GridControl5
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.DocumentosBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.Add(Me.GridView1)
        Me.GridView1.GridControl = Me.GridControl1
        '
        'GridControl6
        '
        Me.GridControl6.DataSource = Me.DocumentosIncidenciasBindingSource
        Me.GridControl6.MainView = Me.GridView6
        Me.GridControl6.ViewCollection.Add(Me.GridView6)
        Me.GridView6.GridControl = Me.GridControl6
        Me.RibbonControl.RepositoryItems.Add(Me.RepositoryItemProgressBar1)
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn23, Me.GridColumn24, Me.GridColumn4, Me.GridColumn5, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.colTipoAlmacen})
        Me.GridColumn23.Caption = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn24.Caption = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn4.Caption = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn5.Caption = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn7.Caption = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn8.Caption = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn9.Caption = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.colTipoAlmacen.FieldName = "TipoAlmacen"
        Me.colTipoAlmacen.Visible = True
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn16, Me.colIDProducto, Me.GridColumn20, Me.colNombreProducto1, Me.GridColumn14, Me.GridColumn15, Me.GridColumn18, Me.GridColumn17, Me.GridColumn19, Me.colIDDocumento, Me.colIDRef, Me.colEscaneado})
        Me.GridColumn16.Caption = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.Visible = True
        Me.GridColumn20.Caption = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.colNombreProducto1.FieldName = "NombreProducto1"
        Me.colNombreProducto1.Visible = True
        Me.GridColumn14.Caption = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn15.Caption = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn18.Caption = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn17.Caption = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn19.Caption = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.colIDDocumento.FieldName = "IDDocumento"
        Me.colIDDocumento.Visible = True
        Me.colIDRef.FieldName = "IDRef"
        Me.colIDRef.Visible = True
        Me.colEscaneado.FieldName = "Escaneado"
        Me.colEscaneado.Visible = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDDocumento1, Me.colEstado2, Me.colNombreSucursal, Me.colFecha, Me.colCreatedBy, Me.colCreatedTime, Me.colCampo2, Me.colFecha1})
        Me.colIDDocumento1.FieldName = "IDDocumento"
        Me.colIDDocumento1.Visible = True
        Me.colEstado2.FieldName = "Estado2"
        Me.colEstado2.Visible = True
        Me.colNombreSucursal.FieldName = "NombreSucursal"
        Me.colNombreSucursal.Visible = True
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.Visible = True
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.Visible = True
        Me.colCreatedTime.FieldName = "CreatedTime"
        Me.colCreatedTime.Visible = True
        Me.colCampo2.FieldName = "Campo2"
        Me.colCampo2.Visible = True
        Me.colFecha1.FieldName = "Fecha"
        Me.colFecha1.Visible = True
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDIncidencia, Me.colIDProducto1, Me.colFechaIncidencia, Me.colTipoIncidencia, Me.colObservaciones1, Me.colIDUser, Me.colCantidad1, Me.colCantidad2, Me.colFechaSolventacion, Me.colSolventadoPor, Me.colSolventacion, Me.GridColumn26, Me.colCantidad3, Me.colTipoAuditoria})
        Me.colIDIncidencia.FieldName = "IDIncidencia"
        Me.colIDIncidencia.Visible = True
        Me.colIDProducto1.FieldName = "IDProducto"
        Me.colIDProducto1.Visible = True
        Me.colFechaIncidencia.FieldName = "FechaIncidencia"
        Me.colFechaIncidencia.Visible = True
        Me.colTipoIncidencia.FieldName = "TipoIncidencia"
        Me.colTipoIncidencia.Visible = True
        Me.colObservaciones1.FieldName = "Observaciones1"
        Me.colObservaciones1.Visible = True
        Me.colIDUser.FieldName = "IDUser"
        Me.colIDUser.Visible = True
        Me.colCantidad1.FieldName = "Cantidad1"
        Me.colCantidad1.Visible = True
        Me.colCantidad2.FieldName = "Cantidad2"
        Me.colCantidad2.Visible = True
        Me.colFechaSolventacion.FieldName = "FechaSolventacion"
        Me.colFechaSolventacion.Visible = True
        Me.colSolventadoPor.FieldName = "SolventadoPor"
        Me.colSolventadoPor.Visible = True
        Me.colSolventacion.FieldName = "Solventacion"
        Me.colSolventacion.Visible = True
        Me.GridColumn26.Caption = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.colCantidad3.FieldName = "Cantidad3"
        Me.colCantidad3.Visible = True
        Me.colTipoAuditoria.FieldName = "TipoAuditoria"
        Me.colTipoAuditoria.Visible = True
        Me.LayoutControl1.Root = Me.Root
        Me.Root.Items.Add(Me.LayoutControlItem1)
        Me.LayoutControlItem1.Control = Me.LectorCodigoBarraEdit
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.Root.Items.Add(Me.LayoutControlItem2)
        Me.LayoutControlItem2.Control = Me.UbicacionEdit
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel1.Width = 186
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2.Text = "DockPanel2"
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl5.Height = 200
        Me.DockPanel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel3.Width = 186
        Me.DockPanel3.Text = "DockPanel3"
        Me.DockPanel3_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelContainer1.Text = "panelContainer1"
        Me.IncidenciasPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.IncidenciasPanel.Width = 186
        Me.IncidenciasPanel.Text = "IncidenciasPanel"
        Me.DockPanel4_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LayoutControl1.Height = 200
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.LayoutControl1.Controls.Add(Me.LectorCodigoBarraEdit)
        Me.LayoutControl1.Controls.Add(Me.UbicacionEdit)
        Me.DockPanel2_Container.Controls.Add(Me.GridControl3)
        Me.DockPanel2_Container.Controls.Add(Me.GridControl5)
        Me.DockPanel3.Controls.Add(Me.DockPanel3_Container)
        Me.DockPanel3_Container.Controls.Add(Me.GridControl1)
        Me.IncidenciasPanel.Controls.Add(Me.DockPanel4_Container)
        Me.DockPanel4_Container.Controls.Add(Me.GridControl6)
        Me.DockPanel4_Container.Controls.Add(Me.LayoutControl1)
        '
        'AuditoriaIncidenciasForm
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.DockPanel3)
        Me.Controls.Add(Me.IncidenciasPanel)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "AuditoriaIncidenciasForm"
        Me.Text = "AuditoriaIncidenciasForm"
    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents LectorCodigoBarraEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTipoAlmacen As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents DetalleComprasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridControl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDProducto As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNombreProducto1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents AuditoriaBand As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIDRef As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents StatusControl As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DocumentosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDDocumento1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreSucursal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents colCampo2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFecha1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents IncidenciasPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl6 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView6 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDIncidencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProducto1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaIncidencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoIncidencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colObservaciones1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaSolventacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSolventadoPor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSolventacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCantidad3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DocumentosIncidenciasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AlmacenesTodos As System.Windows.Forms.BindingSource
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents UbicacionEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colTipoAuditoria As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Status2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colEscaneado As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
