Namespace Singletons
    Partial Public Class TitledPanel
        Inherits System.Windows.Forms.UserControl

        Friend WithEvents RestaurantPanel As DevExpress.XtraEditors.GroupControl

        Private Sub InitializeComponent()
            Me.RestaurantPanel = New DevExpress.XtraEditors.GroupControl()
            Me.SuspendLayout()
            '
            'RestaurantPanel
            '
            Me.RestaurantPanel.Dock = System.Windows.Forms.DockStyle.Fill
            Me.RestaurantPanel.Name = "RestaurantPanel"
            '
            'TitledPanel
            '
            Me.Controls.Add(Me.RestaurantPanel)
            Me.Name = "TitledPanel"
            Me.ResumeLayout(False)
        End Sub

    End Class
End Namespace
