Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GroupsForm
    Inherits DevExpress.XtraEditors.XtraForm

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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.NombreGrupoEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ClaveGrupoEdit = New DevExpress.XtraEditors.TextEdit()
        Me.IDGrupoEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.CantidadEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.DSFarm = New ElraDor.DSFarm()
        Me.FARMGruposBindingSource = New BindingSource(Me.components)
        Me.colIDGrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClaveGrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreGrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioPublico = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDLinea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDSal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDForma = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDGramaje = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDGobernador = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComentario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTerapias = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTerapidasIndicaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTerapiasDosificacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTerapiasContraindicaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMesesStock = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClaveSAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClaveUnidadSAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTasaIVA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDPresentacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPPrecioVenta1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaAlta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaBaja = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaReactivacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Status = New DevExpress.XtraBars.BarStaticItem()
        Me.DockPanel4 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel4_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNombreGrupo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaAlta1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrecioPublico1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.colTagData = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SuspendLayout()
        '
        'DSFarm
        '
        Me.DSFarm.DataSetName = "DSFarm"
        Me.DSFarm.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FARMGruposBindingSource
        '
        Me.FARMGruposBindingSource.DataMember = "FARM_Grupos"
        Me.FARMGruposBindingSource.DataSource = Me.DSFarm
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'Status
        '
        Me.Status.Caption = "Status"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2, Me.Bar3})
        Me.BarManager1.DockControls.AddRange(New System.Windows.Forms.Control() {Me.barDockControlLeft, Me.barDockControlTop, Me.barDockControlBottom, Me.barDockControlRight})
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.Status, Me.BarButtonItem2})
        '
        'Bar2
        '
        Me.Bar2.BarName = "Bar2"
        Me.Bar2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1})
        Me.Bar2.Text = "Bar2"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Bar3"
        Me.Bar3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.Status, Me.BarButtonItem2})
        Me.Bar3.Text = "Bar3"
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Manager = Me.BarManager1
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.FARMGruposBindingSource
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
        'GridControl3
        '
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        Me.GridControl3.Name = "GridControl3"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDGrupo, Me.colClaveGrupo, Me.colNombreGrupo, Me.colEstado, Me.colPrecioPublico})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colIDGrupo.FieldName = "IDGrupo"
        Me.colIDGrupo.VisibleIndex = 0
        Me.colClaveGrupo.FieldName = "ClaveGrupo"
        Me.colClaveGrupo.VisibleIndex = 1
        Me.colNombreGrupo.FieldName = "NombreGrupo"
        Me.colNombreGrupo.VisibleIndex = 2
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.VisibleIndex = 3
        Me.colPrecioPublico.FieldName = "PrecioPublico"
        Me.colPrecioPublico.VisibleIndex = 4
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.colIDLinea, Me.colIDSal, Me.colIDForma, Me.colIDGramaje, Me.colIDGobernador, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.colComentario, Me.colTerapias, Me.colTerapidasIndicaciones, Me.colTerapiasDosificacion, Me.colTerapiasContraindicaciones, Me.colIDCliente, Me.colMesesStock, Me.colClaveSAT, Me.colClaveUnidadSAT, Me.colTasaIVA, Me.colIDPresentacion, Me.colPPrecioVenta1, Me.colFechaAlta, Me.colFechaBaja, Me.colFechaReactivacion})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.colIDLinea.FieldName = "IDLinea"
        Me.colIDLinea.VisibleIndex = 1
        Me.colIDSal.FieldName = "IDSal"
        Me.colIDSal.VisibleIndex = 2
        Me.colIDForma.FieldName = "IDForma"
        Me.colIDForma.VisibleIndex = 3
        Me.colIDGramaje.FieldName = "IDGramaje"
        Me.colIDGramaje.VisibleIndex = 4
        Me.colIDGobernador.FieldName = "IDGobernador"
        Me.colIDGobernador.VisibleIndex = 5
        Me.colComentario.FieldName = "Comentario"
        Me.colComentario.VisibleIndex = 9
        Me.colTerapias.FieldName = "Terapias"
        Me.colTerapias.VisibleIndex = 10
        Me.colTerapidasIndicaciones.FieldName = "TerapidasIndicaciones"
        Me.colTerapidasIndicaciones.VisibleIndex = 11
        Me.colTerapiasDosificacion.FieldName = "TerapiasDosificacion"
        Me.colTerapiasDosificacion.VisibleIndex = 12
        Me.colTerapiasContraindicaciones.FieldName = "TerapiasContraindicaciones"
        Me.colTerapiasContraindicaciones.VisibleIndex = 13
        Me.colIDCliente.FieldName = "IDCliente"
        Me.colIDCliente.VisibleIndex = 14
        Me.colMesesStock.FieldName = "MesesStock"
        Me.colMesesStock.VisibleIndex = 15
        Me.colClaveSAT.FieldName = "ClaveSAT"
        Me.colClaveSAT.VisibleIndex = 16
        Me.colClaveUnidadSAT.FieldName = "ClaveUnidadSAT"
        Me.colClaveUnidadSAT.VisibleIndex = 17
        Me.colTasaIVA.FieldName = "TasaIVA"
        Me.colTasaIVA.VisibleIndex = 18
        Me.colIDPresentacion.FieldName = "IDPresentacion"
        Me.colIDPresentacion.VisibleIndex = 19
        Me.colPPrecioVenta1.FieldName = "PPrecioVenta1"
        Me.colPPrecioVenta1.VisibleIndex = 20
        Me.colFechaAlta.FieldName = "FechaAlta"
        Me.colFechaAlta.VisibleIndex = 21
        Me.colFechaBaja.FieldName = "FechaBaja"
        Me.colFechaBaja.VisibleIndex = 22
        Me.colFechaReactivacion.FieldName = "FechaReactivacion"
        Me.colFechaReactivacion.VisibleIndex = 23
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNombreGrupo1, Me.colFechaAlta1, Me.colPrecioPublico1, Me.colTagData})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.colNombreGrupo1.FieldName = "NombreGrupo1"
        Me.colNombreGrupo1.VisibleIndex = 0
        Me.colFechaAlta1.FieldName = "FechaAlta1"
        Me.colFechaAlta1.VisibleIndex = 1
        Me.colPrecioPublico1.FieldName = "PrecioPublico1"
        Me.colPrecioPublico1.VisibleIndex = 2
        Me.colTagData.FieldName = "TagData"
        Me.colTagData.VisibleIndex = 3
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.NombreGrupoEdit)
        Me.LayoutControl1.Controls.Add(Me.ClaveGrupoEdit)
        Me.LayoutControl1.Controls.Add(Me.IDGrupoEdit)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton3)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton2)
        Me.LayoutControl1.Controls.Add(Me.GridControl1)
        Me.LayoutControl1.Controls.Add(Me.CantidadEdit)
        Me.LayoutControl1.Root = Me.Root
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem7})
        Me.LayoutControlItem2.Control = Me.NombreGrupoEdit
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Text = "NombreGrupoEdit"
        Me.LayoutControlItem3.Control = Me.ClaveGrupoEdit
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Text = "ClaveGrupoEdit"
        Me.LayoutControlItem4.Control = Me.IDGrupoEdit
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Text = "IDGrupoEdit"
        Me.LayoutControlItem5.Control = Me.SimpleButton3
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Text = "SimpleButton3"
        Me.LayoutControlItem6.Control = Me.SimpleButton2
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Text = "SimpleButton2"
        Me.LayoutControlItem7.Control = Me.GridControl1
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 120)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Text = "GridControl1"
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Name = "LayoutControl1"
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
        'DockPanel3
        '
        Me.DockPanel3.Controls.Add(Me.DockPanel3_Container)
        Me.DockPanel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel3.Width = 300
        Me.DockPanel3.Name = "DockPanel3"
        Me.DockPanel3.Text = "DockPanel3"
        '
        'DockPanel3_Container
        '
        Me.DockPanel3_Container.Controls.Add(Me.LayoutControl1)
        Me.DockPanel3_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel3_Container.Name = "DockPanel3_Container"
        Me.NombreGrupoEdit.Name = "NombreGrupoEdit"
        Me.ClaveGrupoEdit.Name = "ClaveGrupoEdit"
        Me.IDGrupoEdit.Name = "IDGrupoEdit"
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Text = "SimpleButton3"
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Text = "SimpleButton2"
        Me.CantidadEdit.Name = "CantidadEdit"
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
        'DockPanel4
        '
        Me.DockPanel4.Controls.Add(Me.DockPanel4_Container)
        Me.DockPanel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel4.Width = 300
        Me.DockPanel4.Name = "DockPanel4"
        Me.DockPanel4.Text = "DockPanel4"
        '
        'DockPanel4_Container
        '
        Me.DockPanel4_Container.Controls.Add(Me.GridControl3)
        Me.DockPanel4_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel4_Container.Name = "DockPanel4_Container"
        '
        'GroupsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.DockPanel3)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.DockPanel4)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Name = "GroupsForm"
        Me.Text = "GroupsForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents NombreGrupoEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ClaveGrupoEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDGrupoEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CantidadEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DSFarm As ElraDor.DSFarm
    Friend WithEvents FARMGruposBindingSource As BindingSource
    Friend WithEvents colIDGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClaveGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioPublico As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDLinea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDSal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDForma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDGramaje As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDGobernador As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComentario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTerapias As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTerapidasIndicaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTerapiasDosificacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTerapiasContraindicaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMesesStock As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClaveSAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClaveUnidadSAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTasaIVA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDPresentacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPrecioVenta1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaAlta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaBaja As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaReactivacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Status As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents DockPanel4 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel4_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colNombreGrupo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaAlta1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrecioPublico1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colTagData As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
