Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ChequeForm5
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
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
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Compras_ReportesDS = New ElraDor.Compras_ReportesDS()
        Me.colIDDataware = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDDocumento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFileName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colFecha = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.CHEQUESDatawareBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colDescripcion1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBValor2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBValor3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SuspendLayout()
        '
        'Compras_ReportesDS
        '
        Me.Compras_ReportesDS.DataSetName = "Compras_ReportesDS"
        Me.Compras_ReportesDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem5})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox1})
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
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
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem5})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDDataware, Me.colIDDocumento, Me.colEstado, Me.colFileName, Me.colDescripcion, Me.colFecha, Me.colCreatedBy, Me.colCreatedTime, Me.colDescripcion1, Me.colBValor1, Me.colBValor2, Me.colBValor3, Me.colNValor1, Me.colNValor2, Me.colNValor3, Me.colValor1, Me.colValor2, Me.colValor3})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colIDDataware.FieldName = "IDDataware"
        Me.colIDDataware.VisibleIndex = 0
        Me.colIDDocumento.FieldName = "IDDocumento"
        Me.colIDDocumento.VisibleIndex = 1
        Me.colEstado.FieldName = "Estado"
        Me.colEstado.VisibleIndex = 2
        Me.colFileName.FieldName = "FileName"
        Me.colFileName.VisibleIndex = 3
        Me.colDescripcion.FieldName = "Descripcion"
        Me.colDescripcion.VisibleIndex = 4
        Me.colFecha.FieldName = "Fecha"
        Me.colFecha.VisibleIndex = 5
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.VisibleIndex = 6
        Me.colCreatedTime.FieldName = "CreatedTime"
        Me.colCreatedTime.VisibleIndex = 7
        Me.colDescripcion1.FieldName = "Descripcion1"
        Me.colDescripcion1.VisibleIndex = 8
        Me.colBValor1.FieldName = "BValor1"
        Me.colBValor1.VisibleIndex = 9
        Me.colBValor2.FieldName = "BValor2"
        Me.colBValor2.VisibleIndex = 10
        Me.colBValor3.FieldName = "BValor3"
        Me.colBValor3.VisibleIndex = 11
        Me.colNValor1.FieldName = "NValor1"
        Me.colNValor1.VisibleIndex = 12
        Me.colNValor2.FieldName = "NValor2"
        Me.colNValor2.VisibleIndex = 13
        Me.colNValor3.FieldName = "NValor3"
        Me.colNValor3.VisibleIndex = 14
        Me.colValor1.FieldName = "Valor1"
        Me.colValor1.VisibleIndex = 15
        Me.colValor2.FieldName = "Valor2"
        Me.colValor2.VisibleIndex = 16
        Me.colValor3.FieldName = "Valor3"
        Me.colValor3.VisibleIndex = 17
        '
        'ChequeForm5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "ChequeForm5"
        Me.Text = "ChequeForm5"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Compras_ReportesDS As ElraDor.Compras_ReportesDS
    Friend WithEvents colIDDataware As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDDocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFileName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colFecha As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreatedTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CHEQUESDatawareBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colDescripcion1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor3 As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
