Namespace Singletons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ProgressSplashScreen
    Inherits DevExpress.XtraSplashScreen.SplashScreen

    'SplashScreen reemplaza al método Dispose de Formulario para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If components IsNot Nothing Then components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por Windows SplashScreen
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        Me.labelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.marqueeProgressBarControl1 = New DevExpress.XtraEditors.MarqueeProgressBarControl()
        Me.SuspendLayout()
        '
        'pictureEdit2
        '
        Me.pictureEdit2.Dock = System.Windows.Forms.DockStyle.Top
        Me.pictureEdit2.Name = "pictureEdit2"
        '
        'labelControl2
        '
        Me.labelControl2.Text = "labelControl2"
        Me.labelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.labelControl2.Name = "labelControl2"
        '
        'marqueeProgressBarControl1
        '
        Me.marqueeProgressBarControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.marqueeProgressBarControl1.Name = "marqueeProgressBarControl1"
        '
        'ProgressSplashScreen
        '
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.marqueeProgressBarControl1)
        Me.Controls.Add(Me.labelControl2)
        Me.Controls.Add(Me.pictureEdit2)
        Me.Name = "ProgressSplashScreen"
        Me.Text = "ProgressSplashScreen"
        Me.ResumeLayout(False)

    End Sub


    Private WithEvents pictureEdit2 As DevExpress.XtraEditors.PictureEdit
    Private WithEvents labelControl2 As DevExpress.XtraEditors.LabelControl
    Private WithEvents marqueeProgressBarControl1 As DevExpress.XtraEditors.MarqueeProgressBarControl

End Class
End Namespace
