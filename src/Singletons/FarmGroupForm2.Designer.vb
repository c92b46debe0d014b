Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FarmGroupForm2
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Descartar invalidaciones de formularios para limpiar la lista de componentes
    <System.Diagnostics.DebuggerNonUserCode()>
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
        Me.DSFarm = New Global.ElraDor.DSFarm()
        Me.FARMGruposBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIDGrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDLinea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDSal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDForma = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDGramaje = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDGobernador = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClaveGrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreGrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComentario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTerapias = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTerapidasIndicaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTerapiasDosificacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTerapiasContraindicaciones = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.DockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel3_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.PrecioPublico = New DevExpress.XtraEditors.TextEdit()
        Me.IDGrupoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ClaveGrupoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NombreGrupoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.EstadoComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComentarioMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.TerapiasMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.TerapidasIndicacionesMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.TerapiasDosificacionMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.TerapiasContraindicacionesMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForTerapiasContraindicaciones = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForIDGrupo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForNombreGrupo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForClaveGrupo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTerapias = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTerapidasIndicaciones = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForTerapiasDosificacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForComentario = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEstado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIDAsignacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colPrecioPublico = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FARMGruposProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.colPatente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.HasExistencia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUbicacion = New DevExpress.XtraGrid.Columns.GridColumn()
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5})
        Me.RibbonControl.Pages.Add(Me.RibbonPage1)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup1)
        Me.RibbonPage1.Groups.Add(Me.RibbonPageGroup2)
        Me.RibbonPage1.Text = "RibbonPage1"
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.DockManager1.Form = Me
        Me.FARMGruposBindingSource.DataMember = "FARM_Grupos"
        Me.FARMGruposBindingSource.DataSource = Me.DSFarm
        Me.FARMGruposProductosBindingSource.DataMember = "FARM_Grupos_Productos"
        Me.FARMGruposProductosBindingSource.DataSource = Me.DSFarm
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
        Me.GridControl2.DataSource = Me.FARMGruposProductosBindingSource
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.Add(Me.GridView2)
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemLookUpEdit1)
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDGrupo, Me.colIDLinea, Me.colIDSal, Me.colIDForma, Me.colIDGramaje, Me.colIDGobernador, Me.colClaveGrupo, Me.colNombreGrupo, Me.colEstado, Me.colComentario, Me.colTerapias, Me.colTerapidasIndicaciones, Me.colTerapiasDosificacion, Me.colTerapiasContraindicaciones})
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
        Me.colComentario.FieldName = "Comentario"
        Me.colComentario.Visible = True
        Me.colTerapias.FieldName = "Terapias"
        Me.colTerapias.Visible = True
        Me.colTerapidasIndicaciones.FieldName = "TerapidasIndicaciones"
        Me.colTerapidasIndicaciones.Visible = True
        Me.colTerapiasDosificacion.FieldName = "TerapiasDosificacion"
        Me.colTerapiasDosificacion.Visible = True
        Me.colTerapiasContraindicaciones.FieldName = "TerapiasContraindicaciones"
        Me.colTerapiasContraindicaciones.Visible = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDAsignacion, Me.GridColumn1, Me.colIDProducto, Me.GridColumn2, Me.colPrecioPublico, Me.colPatente, Me.HasExistencia, Me.colUbicacion})
        Me.colIDAsignacion.FieldName = "IDAsignacion"
        Me.colIDAsignacion.Visible = True
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.colIDProducto.FieldName = "IDProducto"
        Me.colIDProducto.Visible = True
        Me.GridColumn2.Caption = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.colPrecioPublico.FieldName = "PrecioPublico"
        Me.colPrecioPublico.Visible = True
        Me.colPatente.FieldName = "Patente"
        Me.colPatente.Visible = True
        Me.HasExistencia.Caption = "HasExistencia"
        Me.HasExistencia.Visible = True
        Me.colUbicacion.FieldName = "Ubicacion"
        Me.colUbicacion.Visible = True
        Me.DataLayoutControl1.Root = Me.Root
        Me.Root.Items.Add(Me.ItemForTerapiasContraindicaciones)
        Me.ItemForTerapiasContraindicaciones.Control = Me.TerapiasContraindicacionesMemoEdit
        Me.ItemForTerapiasContraindicaciones.Text = "ItemForTerapiasContraindicaciones"
        Me.Root.Items.Add(Me.ItemForIDGrupo)
        Me.ItemForIDGrupo.Control = Me.IDGrupoTextEdit
        Me.ItemForIDGrupo.Text = "ItemForIDGrupo"
        Me.Root.Items.Add(Me.ItemForNombreGrupo)
        Me.ItemForNombreGrupo.Control = Me.NombreGrupoTextEdit
        Me.ItemForNombreGrupo.Text = "ItemForNombreGrupo"
        Me.Root.Items.Add(Me.ItemForClaveGrupo)
        Me.ItemForClaveGrupo.Control = Me.ClaveGrupoTextEdit
        Me.ItemForClaveGrupo.Text = "ItemForClaveGrupo"
        Me.Root.Items.Add(Me.ItemForTerapias)
        Me.ItemForTerapias.Control = Me.TerapiasMemoEdit
        Me.ItemForTerapias.Text = "ItemForTerapias"
        Me.Root.Items.Add(Me.ItemForTerapidasIndicaciones)
        Me.ItemForTerapidasIndicaciones.Control = Me.TerapidasIndicacionesMemoEdit
        Me.ItemForTerapidasIndicaciones.Text = "ItemForTerapidasIndicaciones"
        Me.Root.Items.Add(Me.ItemForTerapiasDosificacion)
        Me.ItemForTerapiasDosificacion.Control = Me.TerapiasDosificacionMemoEdit
        Me.ItemForTerapiasDosificacion.Text = "ItemForTerapiasDosificacion"
        Me.Root.Items.Add(Me.ItemForComentario)
        Me.ItemForComentario.Control = Me.ComentarioMemoEdit
        Me.ItemForComentario.Text = "ItemForComentario"
        Me.Root.Items.Add(Me.LayoutControlItem3)
        Me.LayoutControlItem3.Control = Me.EstadoComboBoxEdit
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.Root.Items.Add(Me.ItemForEstado)
        Me.ItemForEstado.Control = Me.PrecioPublico
        Me.ItemForEstado.Text = "ItemForEstado"
        Me.DockPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockPanel1.Width = 300
        Me.DockPanel1.Text = "DockPanel1"
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel2.Text = "DockPanel2"
        Me.DockPanel2_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockPanel3.Width = 300
        Me.DockPanel3.Text = "DockPanel3"
        Me.DockPanel3_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridControl2.Height = 200
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2_Container.Controls.Add(Me.GridControl1)
        Me.DockPanel3.Controls.Add(Me.DockPanel3_Container)
        Me.DockPanel3_Container.Controls.Add(Me.DataLayoutControl1)
        Me.DockPanel3_Container.Controls.Add(Me.GridControl2)
        Me.DataLayoutControl1.Controls.Add(Me.PrecioPublico)
        Me.DataLayoutControl1.Controls.Add(Me.IDGrupoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ClaveGrupoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.NombreGrupoTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.EstadoComboBoxEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ComentarioMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TerapiasMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TerapidasIndicacionesMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TerapiasDosificacionMemoEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TerapiasContraindicacionesMemoEdit)
        '
        'FarmGroupForm2
        '
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.DockPanel2)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.DockPanel3)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "FarmGroupForm2"
        Me.Text = "FarmGroupForm2"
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
    Friend WithEvents DSFarm As Global.ElraDor.DSFarm
    Friend WithEvents FARMGruposBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDLinea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDSal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDForma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDGramaje As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDGobernador As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClaveGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComentario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTerapias As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTerapidasIndicaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTerapiasDosificacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTerapiasContraindicaciones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockPanel3 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel3_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents PrecioPublico As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDGrupoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ClaveGrupoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NombreGrupoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EstadoComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComentarioMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents TerapiasMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents TerapidasIndicacionesMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents TerapiasDosificacionMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents TerapiasContraindicacionesMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForTerapiasContraindicaciones As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForIDGrupo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNombreGrupo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForClaveGrupo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTerapias As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTerapidasIndicaciones As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTerapiasDosificacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForComentario As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEstado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDAsignacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDProducto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colPrecioPublico As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FARMGruposProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colPatente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents HasExistencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbicacion As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
