Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DownloadProgressForm
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ProgressBar1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents ArchivoLocalLabel As System.Windows.Forms.Label
    Friend WithEvents ArchivoRemotoLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DataSet1PrincipalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1_Principal As ElraDor.DataSet1_Principal
    Friend WithEvents colArchivo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMensaje As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPorcentaje As DevExpress.XtraGrid.Columns.GridColumn


    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ArchivoRemotoLabel = New System.Windows.Forms.Label()
        Me.ArchivoLocalLabel = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DataSet1PrincipalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1_Principal = New ElraDor.DataSet1_Principal()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Controls.Add(Me.ArchivoRemotoLabel)
        Me.PanelControl1.Controls.Add(Me.ArchivoLocalLabel)
        Me.PanelControl1.Controls.Add(Me.ProgressBar1)
        Me.PanelControl1.Controls.Add(Me.Button1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(460, 130)
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(8, 8)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "LabelControl1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Label2"
        '
        'ArchivoRemotoLabel
        '
        Me.ArchivoRemotoLabel.AutoSize = True
        Me.ArchivoRemotoLabel.Location = New System.Drawing.Point(8, 48)
        Me.ArchivoRemotoLabel.Name = "ArchivoRemotoLabel"
        Me.ArchivoRemotoLabel.Text = "ArchivoRemotoLabel"
        '
        'ArchivoLocalLabel
        '
        Me.ArchivoLocalLabel.AutoSize = True
        Me.ArchivoLocalLabel.Location = New System.Drawing.Point(8, 68)
        Me.ArchivoLocalLabel.Name = "ArchivoLocalLabel"
        Me.ArchivoLocalLabel.Text = "ArchivoLocalLabel"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(8, 92)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(330, 20)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(350, 90)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 25)
        Me.Button1.Text = "Button1"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.DataSet1PrincipalBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'DataSet1PrincipalBindingSource
        '
        Me.DataSet1PrincipalBindingSource.DataSource = Me.DataSet1_Principal
        Me.DataSet1PrincipalBindingSource.Position = 0
        '
        'DataSet1_Principal
        '
        Me.DataSet1_Principal.DataSetName = "DataSet1_Principal"
        '
        'DownloadProgressForm
        '
        Me.ClientSize = New System.Drawing.Size(460, 300)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "DownloadProgressForm"
        Me.Text = "DownloadProgressForm"
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
End Namespace
