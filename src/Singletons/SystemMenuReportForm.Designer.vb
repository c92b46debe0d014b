Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SystemMenuReportForm
    Inherits DevExpress.XtraEditors.XtraForm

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

    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LookUpEdit2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents EJECUVITO_DS As Global.ElraDor.EJECUVITO_DS
    Friend WithEvents SystemMenuBindingSource As BindingSource
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIDMenu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreMenu As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colExecutedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExecutedConcepto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExecutedDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExecutedResultado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridReportes As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.EJECUVITO_DS = New Global.ElraDor.EJECUVITO_DS()
        Me.SystemMenuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridReportes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Controls.Add(Me.XtraTabPage1)
        Me.XtraTabControl1.Controls.Add(Me.XtraTabPage2)
        Me.XtraTabControl1.Controls.Add(Me.XtraTabPage3)
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Name = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage1.Controls.Add(Me.LookUpEdit2)
        Me.XtraTabPage1.Controls.Add(Me.SimpleButton1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Text = "XtraTabPage1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Location = New System.Drawing.Point(8, 8)
        Me.LabelControl1.Text = "LabelControl1"
        '
        'LabelControl2
        '
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Location = New System.Drawing.Point(8, 38)
        Me.LabelControl2.Text = "LabelControl2"
        '
        'LookUpEdit2
        '
        Me.LookUpEdit2.Name = "LookUpEdit2"
        Me.LookUpEdit2.Location = New System.Drawing.Point(8, 68)
        Me.LookUpEdit2.Properties.DataSource = Me.SystemMenuBindingSource
        Me.LookUpEdit2.Properties.DisplayMember = "SYSM_MENU"
        Me.LookUpEdit2.Properties.ValueMember = "SYSM_ID"
        Me.LookUpEdit2.Size = New System.Drawing.Size(300, 20)
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Location = New System.Drawing.Point(8, 98)
        Me.SimpleButton1.Text = "SimpleButton1"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage2.Controls.Add(Me.SimpleButton2)
        Me.XtraTabPage2.Controls.Add(Me.GridControl1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Text = "XtraTabPage2"
        '
        'LabelControl3
        '
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Location = New System.Drawing.Point(8, 8)
        Me.LabelControl3.Text = "LabelControl3"
        '
        'LabelControl4
        '
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Location = New System.Drawing.Point(8, 38)
        Me.LabelControl4.Text = "LabelControl4"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Location = New System.Drawing.Point(8, 68)
        Me.SimpleButton2.Text = "SimpleButton2"
        '
        'GridControl1
        '
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Location = New System.Drawing.Point(8, 98)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Size = New System.Drawing.Size(560, 240)
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridControl1.DataSource = Me.SystemMenuBindingSource
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage3.Controls.Add(Me.SimpleButton3)
        Me.XtraTabPage3.Controls.Add(Me.GridControl2)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Text = "XtraTabPage3"
        '
        'LabelControl5
        '
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Location = New System.Drawing.Point(8, 8)
        Me.LabelControl5.Text = "LabelControl5"
        '
        'LabelControl6
        '
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Location = New System.Drawing.Point(8, 38)
        Me.LabelControl6.Text = "LabelControl6"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Location = New System.Drawing.Point(8, 68)
        Me.SimpleButton3.Text = "SimpleButton3"
        '
        'GridControl2
        '
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Location = New System.Drawing.Point(8, 98)
        Me.GridControl2.MainView = Me.GridReportes
        Me.GridControl2.Size = New System.Drawing.Size(560, 240)
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridReportes})
        Me.GridReportes.GridControl = Me.GridControl2
        Me.GridReportes.Name = "GridReportes"
        '
        'EJECUVITO_DS
        '
        Me.EJECUVITO_DS.DataSetName = "EJECUVITO_DS"
        '
        'SystemMenuBindingSource
        '
        Me.SystemMenuBindingSource.DataMember = "_SystemMenu"
        Me.SystemMenuBindingSource.DataSource = Me.EJECUVITO_DS
        '
        'SystemMenuReportForm
        '
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Name = "SystemMenuReportForm"
        Me.Text = "SystemMenuReportForm"
        Me.XtraTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
End Namespace
