Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class EvaluationsForm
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
        Me.ClientesEvaluacionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colIDEvaluacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipoEvaluacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFechaEvaluacion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVersion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIDCliente = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValor10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colBValor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBValor1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBValor10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBValor2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBValor4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBValor3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBValor5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBValor6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBValor7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBValor8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBValor9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEvaluadoPor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.ISOFechaLbl = New DevExpress.XtraBars.BarStaticItem()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ISOControlLbl = New DevExpress.XtraBars.BarStaticItem()
        Me.ISORevisionLbl = New DevExpress.XtraBars.BarStaticItem()
        Me.colNValor11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNValor20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SuspendLayout()
        '
        'Compras_ReportesDS
        '
        Me.Compras_ReportesDS.DataSetName = "Compras_ReportesDS"
        Me.Compras_ReportesDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClientesEvaluacionesBindingSource
        '
        Me.ClientesEvaluacionesBindingSource.DataMember = "Clientes_Evaluaciones"
        Me.ClientesEvaluacionesBindingSource.DataSource = Me.Compras_ReportesDS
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
        'ISOFechaLbl
        '
        Me.ISOFechaLbl.Caption = "ISOFechaLbl"
        '
        'ISOControlLbl
        '
        Me.ISOControlLbl.Caption = "ISOControlLbl"
        '
        'ISORevisionLbl
        '
        Me.ISORevisionLbl.Caption = "ISORevisionLbl"
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.ISOFechaLbl, Me.ISOControlLbl, Me.ISORevisionLbl})
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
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
        Me.RibbonPageGroup1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.ISOFechaLbl})
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "RibbonPageGroup1"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.ISOControlLbl, Me.ISORevisionLbl})
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.ClientesEvaluacionesBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIDEvaluacion, Me.colTipoEvaluacion, Me.colFechaEvaluacion, Me.colVersion, Me.colValor1, Me.colNValor1, Me.colValor2, Me.colNValor2, Me.colValor3, Me.colNValor3, Me.colValor4, Me.colNValor4, Me.colValor5, Me.colNValor, Me.colIDCliente, Me.colValor6, Me.colNValor6, Me.colValor7, Me.colNValor7, Me.colValor8, Me.colNValor8, Me.colValor9, Me.colNValor9, Me.colValor10, Me.colNValor10, Me.colBValor, Me.colBValor1, Me.colBValor10, Me.colBValor2, Me.colBValor4, Me.colBValor3, Me.colBValor5, Me.colBValor6, Me.colBValor7, Me.colBValor8, Me.colBValor9, Me.colEvaluadoPor, Me.colNValor11, Me.colNValor12, Me.colNValor13, Me.colNValor14, Me.colNValor15, Me.colNValor16, Me.colNValor17, Me.colNValor18, Me.colNValor19, Me.colNValor20})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.colIDEvaluacion.FieldName = "IDEvaluacion"
        Me.colIDEvaluacion.VisibleIndex = 0
        Me.colTipoEvaluacion.FieldName = "TipoEvaluacion"
        Me.colTipoEvaluacion.VisibleIndex = 1
        Me.colFechaEvaluacion.FieldName = "FechaEvaluacion"
        Me.colFechaEvaluacion.VisibleIndex = 2
        Me.colVersion.FieldName = "Version"
        Me.colVersion.VisibleIndex = 3
        Me.colValor1.FieldName = "Valor1"
        Me.colValor1.VisibleIndex = 4
        Me.colNValor1.FieldName = "NValor1"
        Me.colNValor1.VisibleIndex = 5
        Me.colValor2.FieldName = "Valor2"
        Me.colValor2.VisibleIndex = 6
        Me.colNValor2.FieldName = "NValor2"
        Me.colNValor2.VisibleIndex = 7
        Me.colValor3.FieldName = "Valor3"
        Me.colValor3.VisibleIndex = 8
        Me.colNValor3.FieldName = "NValor3"
        Me.colNValor3.VisibleIndex = 9
        Me.colValor4.FieldName = "Valor4"
        Me.colValor4.VisibleIndex = 10
        Me.colNValor4.FieldName = "NValor4"
        Me.colNValor4.VisibleIndex = 11
        Me.colValor5.FieldName = "Valor5"
        Me.colValor5.VisibleIndex = 12
        Me.colNValor.FieldName = "NValor"
        Me.colNValor.VisibleIndex = 13
        Me.colIDCliente.FieldName = "IDCliente"
        Me.colIDCliente.VisibleIndex = 14
        Me.colValor6.FieldName = "Valor6"
        Me.colValor6.VisibleIndex = 15
        Me.colNValor6.FieldName = "NValor6"
        Me.colNValor6.VisibleIndex = 16
        Me.colValor7.FieldName = "Valor7"
        Me.colValor7.VisibleIndex = 17
        Me.colNValor7.FieldName = "NValor7"
        Me.colNValor7.VisibleIndex = 18
        Me.colValor8.FieldName = "Valor8"
        Me.colValor8.VisibleIndex = 19
        Me.colNValor8.FieldName = "NValor8"
        Me.colNValor8.VisibleIndex = 20
        Me.colValor9.FieldName = "Valor9"
        Me.colValor9.VisibleIndex = 21
        Me.colNValor9.FieldName = "NValor9"
        Me.colNValor9.VisibleIndex = 22
        Me.colValor10.FieldName = "Valor10"
        Me.colValor10.VisibleIndex = 23
        Me.colNValor10.FieldName = "NValor10"
        Me.colNValor10.VisibleIndex = 24
        Me.colBValor.FieldName = "BValor"
        Me.colBValor.VisibleIndex = 25
        Me.colBValor1.FieldName = "BValor1"
        Me.colBValor1.VisibleIndex = 26
        Me.colBValor10.FieldName = "BValor10"
        Me.colBValor10.VisibleIndex = 27
        Me.colBValor2.FieldName = "BValor2"
        Me.colBValor2.VisibleIndex = 28
        Me.colBValor4.FieldName = "BValor4"
        Me.colBValor4.VisibleIndex = 29
        Me.colBValor3.FieldName = "BValor3"
        Me.colBValor3.VisibleIndex = 30
        Me.colBValor5.FieldName = "BValor5"
        Me.colBValor5.VisibleIndex = 31
        Me.colBValor6.FieldName = "BValor6"
        Me.colBValor6.VisibleIndex = 32
        Me.colBValor7.FieldName = "BValor7"
        Me.colBValor7.VisibleIndex = 33
        Me.colBValor8.FieldName = "BValor8"
        Me.colBValor8.VisibleIndex = 34
        Me.colBValor9.FieldName = "BValor9"
        Me.colBValor9.VisibleIndex = 35
        Me.colEvaluadoPor.FieldName = "EvaluadoPor"
        Me.colEvaluadoPor.VisibleIndex = 36
        Me.colNValor11.FieldName = "NValor11"
        Me.colNValor11.VisibleIndex = 37
        Me.colNValor12.FieldName = "NValor12"
        Me.colNValor12.VisibleIndex = 38
        Me.colNValor13.FieldName = "NValor13"
        Me.colNValor13.VisibleIndex = 39
        Me.colNValor14.FieldName = "NValor14"
        Me.colNValor14.VisibleIndex = 40
        Me.colNValor15.FieldName = "NValor15"
        Me.colNValor15.VisibleIndex = 41
        Me.colNValor16.FieldName = "NValor16"
        Me.colNValor16.VisibleIndex = 42
        Me.colNValor17.FieldName = "NValor17"
        Me.colNValor17.VisibleIndex = 43
        Me.colNValor18.FieldName = "NValor18"
        Me.colNValor18.VisibleIndex = 44
        Me.colNValor19.FieldName = "NValor19"
        Me.colNValor19.VisibleIndex = 45
        Me.colNValor20.FieldName = "NValor20"
        Me.colNValor20.VisibleIndex = 46
        '
        'EvaluationsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Name = "EvaluationsForm"
        Me.Text = "EvaluationsForm"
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
    Friend WithEvents ClientesEvaluacionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDEvaluacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTipoEvaluacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFechaEvaluacion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVersion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIDCliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colBValor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBValor9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEvaluadoPor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ISOFechaLbl As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ISOControlLbl As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ISORevisionLbl As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents colNValor11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNValor20 As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
