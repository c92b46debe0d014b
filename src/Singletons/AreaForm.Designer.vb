Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AreaForm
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
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SYSAVIA = New ElraDor.MbDataSet()
        Me.AreasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colArea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreArea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoArea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUbicacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Status = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.BuscarLabel = New DevExpress.XtraBars.BarStaticItem()
        Me.colClassificacion1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCuentaAlmacen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCuentaCosto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCuentaDepreciacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCuentaDescuento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCuentaIngresos = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEncargado1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEncargado2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEncargado3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDEmpresa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubCuenta = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemRadioGroup1 = New DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup()
        Me.SuspendLayout()
        '
        'SYSAVIA
        '
        Me.SYSAVIA.DataSetName = "MbDataSet"
        Me.SYSAVIA.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AreasBindingSource
        '
        Me.AreasBindingSource.DataMember = "Areas"
        Me.AreasBindingSource.DataSource = Me.SYSAVIA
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
        'Status
        '
        Me.Status.Caption = "Status"
        Me.Status.Edit = Me.RepositoryItemProgressBar1
        '
        'BuscarLabel
        '
        Me.BuscarLabel.Caption = "BuscarLabel"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.Status, Me.BuscarLabel})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemProgressBar1, Me.RepositoryItemRadioGroup1})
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
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem5, Me.BarButtonItem6, Me.Status, Me.BuscarLabel})
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.AreasBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colArea, Me.colNombreArea, Me.colTipoArea, Me.colUbicacion, Me.colClassificacion1, Me.colCuentaAlmacen, Me.colCuentaCosto, Me.colCuentaDepreciacion, Me.colCuentaDescuento, Me.colCuentaIngresos, Me.colEncargado1, Me.colEncargado2, Me.colEncargado3, Me.colIDEmpresa, Me.colPartida, Me.colSubCuenta})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colArea.FieldName = "Area"
        Me.colArea.VisibleIndex = 0
        Me.colNombreArea.FieldName = "NombreArea"
        Me.colNombreArea.VisibleIndex = 1
        Me.colTipoArea.FieldName = "TipoArea"
        Me.colTipoArea.VisibleIndex = 2
        Me.colUbicacion.FieldName = "Ubicacion"
        Me.colUbicacion.VisibleIndex = 3
        Me.colClassificacion1.FieldName = "Classificacion1"
        Me.colClassificacion1.VisibleIndex = 4
        Me.colCuentaAlmacen.FieldName = "CuentaAlmacen"
        Me.colCuentaAlmacen.VisibleIndex = 5
        Me.colCuentaCosto.FieldName = "CuentaCosto"
        Me.colCuentaCosto.VisibleIndex = 6
        Me.colCuentaDepreciacion.FieldName = "CuentaDepreciacion"
        Me.colCuentaDepreciacion.VisibleIndex = 7
        Me.colCuentaDescuento.FieldName = "CuentaDescuento"
        Me.colCuentaDescuento.VisibleIndex = 8
        Me.colCuentaIngresos.FieldName = "CuentaIngresos"
        Me.colCuentaIngresos.VisibleIndex = 9
        Me.colEncargado1.FieldName = "Encargado1"
        Me.colEncargado1.VisibleIndex = 10
        Me.colEncargado2.FieldName = "Encargado2"
        Me.colEncargado2.VisibleIndex = 11
        Me.colEncargado3.FieldName = "Encargado3"
        Me.colEncargado3.VisibleIndex = 12
        Me.colIDEmpresa.FieldName = "IDEmpresa"
        Me.colIDEmpresa.VisibleIndex = 13
        Me.colPartida.FieldName = "Partida"
        Me.colPartida.VisibleIndex = 14
        Me.colSubCuenta.FieldName = "SubCuenta"
        Me.colSubCuenta.VisibleIndex = 15
        '
        'ClientPanel
        '
        Me.ClientPanel.Controls.Add(Me.PanelControl1)
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientPanel.Name = "ClientPanel"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.RadioGroup1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Name = "PanelControl1"
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "LabelControl3"
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "LabelControl2"
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "LabelControl1"
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Dock = System.Windows.Forms.DockStyle.Top
        '
        'AreaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "AreaForm"
        Me.Text = "AreaForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SYSAVIA As ElraDor.MbDataSet
    Friend WithEvents AreasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colArea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreArea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoArea As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUbicacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Status As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents BuscarLabel As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents colClassificacion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCuentaAlmacen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCuentaCosto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCuentaDepreciacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCuentaDescuento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCuentaIngresos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEncargado1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEncargado2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEncargado3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDEmpresa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPartida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubCuenta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemRadioGroup1 As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
End Class
End Namespace
