Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomFieldsForm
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
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SYSAVIA = New ElraDor.SYSAVIA_Administracion()
        Me.CamposPersonalizadosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDCampo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreCampo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoMovimiento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDataType1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colControlType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colObligatorio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMask = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaskType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colOrdenacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.colDefaultValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQueryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colColumnValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colColumnText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colColumnas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.RepositoryItemComboBox3 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colComboValores = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrupo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.SuspendLayout()
        '
        'SYSAVIA
        '
        Me.SYSAVIA.DataSetName = "SYSAVIA_Administracion"
        Me.SYSAVIA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CamposPersonalizadosBindingSource
        '
        Me.CamposPersonalizadosBindingSource.DataMember = "CamposPersonalizados"
        Me.CamposPersonalizadosBindingSource.DataSource = Me.SYSAVIA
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
        'RibbonControl1
        '
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5})
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox1, Me.RepositoryItemComboBox2, Me.RepositoryItemComboBox3, Me.RepositoryItemMemoExEdit1})
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.CamposPersonalizadosBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDCampo, Me.colNombreCampo, Me.colTipoMovimiento, Me.colDataType1, Me.colControlType, Me.colObligatorio, Me.colMask, Me.colMaskType, Me.colOrdenacion, Me.colDefaultValue, Me.colQueryID, Me.colColumnValue, Me.colColumnText, Me.colColumnas, Me.colComboValores, Me.colDescripcion, Me.colGrupo})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colIDCampo.FieldName = "IDCampo"
        Me.colIDCampo.VisibleIndex = 0
        Me.colNombreCampo.FieldName = "NombreCampo"
        Me.colNombreCampo.VisibleIndex = 1
        Me.colTipoMovimiento.FieldName = "TipoMovimiento"
        Me.colTipoMovimiento.VisibleIndex = 2
        Me.colDataType1.FieldName = "DataType1"
        Me.colDataType1.VisibleIndex = 3
        Me.colControlType.FieldName = "ControlType"
        Me.colControlType.VisibleIndex = 4
        Me.colObligatorio.FieldName = "Obligatorio"
        Me.colObligatorio.VisibleIndex = 5
        Me.colMask.FieldName = "Mask"
        Me.colMask.VisibleIndex = 6
        Me.colMaskType.FieldName = "MaskType"
        Me.colMaskType.VisibleIndex = 7
        Me.colOrdenacion.FieldName = "Ordenacion"
        Me.colOrdenacion.VisibleIndex = 8
        Me.colDefaultValue.FieldName = "DefaultValue"
        Me.colDefaultValue.VisibleIndex = 9
        Me.colQueryID.FieldName = "QueryID"
        Me.colQueryID.VisibleIndex = 10
        Me.colColumnValue.FieldName = "ColumnValue"
        Me.colColumnValue.VisibleIndex = 11
        Me.colColumnText.FieldName = "ColumnText"
        Me.colColumnText.VisibleIndex = 12
        Me.colColumnas.FieldName = "Columnas"
        Me.colColumnas.VisibleIndex = 13
        Me.colComboValores.FieldName = "ComboValores"
        Me.colComboValores.VisibleIndex = 14
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.VisibleIndex = 15
        Me.colGrupo.FieldName = "Grupo"
        Me.colGrupo.VisibleIndex = 16
        '
        'CustomFieldsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Ribbon = Me.RibbonControl1
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Name = "CustomFieldsForm"
        Me.Text = "CustomFieldsForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SYSAVIA As ElraDor.SYSAVIA_Administracion
    Friend WithEvents CamposPersonalizadosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDCampo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreCampo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoMovimiento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDataType1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colControlType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colObligatorio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMask As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMaskType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colOrdenacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colDefaultValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQueryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colColumnValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colColumnText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colColumnas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemComboBox3 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colComboValores As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGrupo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
