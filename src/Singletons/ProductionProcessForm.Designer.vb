Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProductionProcessForm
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.TreeList1 = New DevExpress.XtraTreeList.TreeList()
        Me.DSProduccion = New ElraDor.DSProduccion()
        Me.ProduccionPROCESOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colCodigoProceso = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colNombreProceso = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colNombreCorto = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colDescripcion = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colIDProducto = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colClasificacion = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ProduccionPROCESOSPRODUCTOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDMaterial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProceso = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProducto1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoMaterial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colCantidadRequerida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.SYSAVIA = New ElraDor.MbDataSet()
        Me.ProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.colLineaProduccion = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colHorasProduccion = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colMinutosInicio = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colMinutosFinalizacion = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colMinutosMuertos = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colArea = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colIDProceso1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.colIDProcesoParent = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.treeListBand1 = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.treeListBand2 = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.treeListBand3 = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.treeListBand4 = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ProduccionPROCESOSMAQUINASBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDMaquina = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCentroMaquinas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProceso2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMinutosEjecucion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMinutosEspera = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMinutosMovimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPorcRechazo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemLookUpEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.SuspendLayout()
        '
        'SYSAVIA
        '
        Me.SYSAVIA.DataSetName = "MbDataSet"
        Me.SYSAVIA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductosBindingSource
        '
        Me.ProductosBindingSource.DataMember = "Productos"
        Me.ProductosBindingSource.DataSource = Me.SYSAVIA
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
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemLookUpEdit4, Me.RepositoryItemLookUpEdit5})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2})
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
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.AddRange(New System.Windows.Forms.Control() {Me.barDockControlTop, Me.barDockControlBottom, Me.barDockControlLeft, Me.barDockControlRight})
        Me.BarManager1.Form = Me
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Manager = Me.BarManager1
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ProductosBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GridControl1.Height = 200
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl2.Name = "GridControl2"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDMaterial, Me.colIDProceso, Me.colIDProducto1, Me.colTipoMaterial, Me.colCantidadRequerida, Me.GridColumn1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colIDMaterial.FieldName = "IDMaterial"
        Me.colIDMaterial.VisibleIndex = 0
        Me.colIDProceso.FieldName = "IDProceso"
        Me.colIDProceso.VisibleIndex = 1
        Me.colIDProducto1.FieldName = "IDProducto"
        Me.colIDProducto1.VisibleIndex = 2
        Me.colTipoMaterial.FieldName = "TipoMaterial"
        Me.colTipoMaterial.VisibleIndex = 3
        Me.colCantidadRequerida.FieldName = "CantidadRequerida"
        Me.colCantidadRequerida.VisibleIndex = 4
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDMaquina, Me.colIDCentroMaquinas, Me.colIDProceso2, Me.colMinutosEjecucion, Me.colMinutosEspera, Me.colMinutosMovimiento, Me.colPorcRechazo})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.colIDMaquina.FieldName = "IDMaquina"
        Me.colIDMaquina.VisibleIndex = 0
        Me.colIDCentroMaquinas.FieldName = "IDCentroMaquinas"
        Me.colIDCentroMaquinas.VisibleIndex = 1
        Me.colIDProceso2.FieldName = "IDProceso2"
        Me.colIDProceso2.VisibleIndex = 2
        Me.colMinutosEjecucion.FieldName = "MinutosEjecucion"
        Me.colMinutosEjecucion.VisibleIndex = 3
        Me.colMinutosEspera.FieldName = "MinutosEspera"
        Me.colMinutosEspera.VisibleIndex = 4
        Me.colMinutosMovimiento.FieldName = "MinutosMovimiento"
        Me.colMinutosMovimiento.VisibleIndex = 5
        Me.colPorcRechazo.FieldName = "PorcRechazo"
        Me.colPorcRechazo.VisibleIndex = 6
        '
        'TreeList1
        '
        Me.TreeList1.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.colCodigoProceso, Me.colNombreProceso, Me.colNombreCorto, Me.colDescripcion, Me.colIDProducto, Me.colClasificacion, Me.colLineaProduccion, Me.colHorasProduccion, Me.colMinutosInicio, Me.colMinutosFinalizacion, Me.colMinutosMuertos, Me.colArea, Me.colIDProceso1, Me.colIDProcesoParent})
        Me.TreeList1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeList1.Name = "TreeList1"
        Me.colCodigoProceso.FieldName = "CodigoProceso"
        Me.colCodigoProceso.Visible = True
        Me.colNombreProceso.FieldName = "NombreProceso"
        Me.colNombreProceso.Visible = True
        Me.colNombreCorto.FieldName = "NombreCorto"
        Me.colNombreCorto.Visible = True
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.Visible = True
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.Visible = True
        Me.colClasificacion.FieldName = "Clasificacion"
        Me.colClasificacion.Visible = True
        Me.colLineaProduccion.FieldName = "LineaProduccion"
        Me.colLineaProduccion.Visible = True
        Me.colHorasProduccion.FieldName = "HorasProduccion"
        Me.colHorasProduccion.Visible = True
        Me.colMinutosInicio.FieldName = "MinutosInicio"
        Me.colMinutosInicio.Visible = True
        Me.colMinutosFinalizacion.FieldName = "MinutosFinalizacion"
        Me.colMinutosFinalizacion.Visible = True
        Me.colMinutosMuertos.FieldName = "MinutosMuertos"
        Me.colMinutosMuertos.Visible = True
        Me.colArea.FieldName = "Area"
        Me.colArea.Visible = True
        Me.colIDProceso1.FieldName = "IDProceso1"
        Me.colIDProceso1.Visible = True
        Me.colIDProcesoParent.FieldName = "IDProcesoParent"
        Me.colIDProcesoParent.Visible = True
        '
        'panelContainer1
        '
        Me.panelContainer1.Dock = System.Windows.Forms.DockStyle.Right
        Me.panelContainer1.Width = 300
        Me.panelContainer1.Name = "panelContainer1"
        Me.panelContainer1.Text = "panelContainer1"
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel1.Width = 300
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Text = "DockPanel1"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        '
        'DockPanel2
        '
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel2.Width = 300
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.Text = "DockPanel2"
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.GridControl2)
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        '
        'ProductionProcessForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.TreeList1)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.panelContainer1)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "ProductionProcessForm"
        Me.Text = "ProductionProcessForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents TreeList1 As DevExpress.XtraTreeList.TreeList
    Friend WithEvents DSProduccion As ElraDor.DSProduccion
    Friend WithEvents ProduccionPROCESOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colCodigoProceso As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNombreProceso As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colNombreCorto As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colDescripcion As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colIDProducto As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colClasificacion As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ProduccionPROCESOSPRODUCTOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDMaterial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProceso As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProducto1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoMaterial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colCantidadRequerida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents ProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colLineaProduccion As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colHorasProduccion As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colMinutosInicio As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colMinutosFinalizacion As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colMinutosMuertos As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colArea As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colIDProceso1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents colIDProcesoParent As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents treeListBand1 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand2 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand3 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand4 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ProduccionPROCESOSMAQUINASBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDMaquina As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCentroMaquinas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProceso2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinutosEjecucion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinutosEspera As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinutosMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPorcRechazo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemLookUpEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
End Class
End Namespace
