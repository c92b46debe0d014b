Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SystemMenuForm
    Inherits Global.DevExpress.XtraEditors.XtraForm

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
        Me.EJECUVITO_DS = New ElraDor.EJECUVITO_DS()
        Me.SystemMenuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.TileView1 = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colGrupo = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colIDIcon = New DevExpress.XtraGrid.Columns.TileViewColumn()
        CType(Me.EJECUVITO_DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemMenuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EJECUVITO_DS
        '
        Me.EJECUVITO_DS.DataSetName = "EJECUVITO_DS"
        Me.EJECUVITO_DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SystemMenuBindingSource
        '
        Me.SystemMenuBindingSource.DataMember = "_SystemMenu"
        Me.SystemMenuBindingSource.DataSource = Me.EJECUVITO_DS
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.SystemMenuBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.TileView1
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1})
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.TileView1})
        '
        'TileView1
        '
        Me.TileView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.colGrupo, Me.colDescripcion, Me.colIDIcon})
        Me.TileView1.GridControl = Me.GridControl2
        Me.TileView1.Name = "TileView1"
        Me.TileView1.OptionsBehavior.Editable = False
        '
        'GridColumn1
        '
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.GridColumn1.FieldName = "SYSM_ICONO"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.FieldName = "SYSM_MENU"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.FieldName = "SYSM_SUBMENU"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'colGrupo
        '
        Me.colGrupo.FieldName = "SYSM_CATEGORIA"
        Me.colGrupo.Name = "colGrupo"
        Me.colGrupo.Visible = True
        Me.colGrupo.VisibleIndex = 3
        '
        'colDescripcion
        '
        Me.colDescripcion.FieldName = "SYSM_DESCRIPCION"
        Me.colDescripcion.Name = "colDescripcion"
        Me.colDescripcion.Visible = True
        Me.colDescripcion.VisibleIndex = 4
        '
        'colIDIcon
        '
        Me.colIDIcon.FieldName = "SYSM_RANGO"
        Me.colIDIcon.Name = "colIDIcon"
        '
        'SystemMenuForm
        '
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.GridControl2)
        Me.Name = "SystemMenuForm"
        Me.Text = "SystemMenuForm"
        CType(Me.EJECUVITO_DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemMenuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EJECUVITO_DS As ElraDor.EJECUVITO_DS
    Friend WithEvents SystemMenuBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents TileView1 As DevExpress.XtraGrid.Views.Tile.TileView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colGrupo As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents colIDIcon As DevExpress.XtraGrid.Columns.TileViewColumn
End Class
End Namespace
