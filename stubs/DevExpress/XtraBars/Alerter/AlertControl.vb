' Plain stand-in for DevExpress.XtraBars.Alerter.AlertControl: a plain component.
Namespace DevExpress.XtraBars.Alerter
    Public Class AlertControl
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Event AlertClick As EventHandler
        Public Event FormClosing As EventHandler

        ' Shows the alert as a small window over its owner: a click on its text raises AlertClick, closing it raises FormClosing.
        Public Sub Show(owner As Form, caption As String, text As String, image As Image)
            Dim alert As New Form With {.Text = caption, .Size = New Size(320, 120), .ShowInTaskbar = False}
            Dim label As New Label With {.Text = text, .Image = image, .Dock = DockStyle.Fill}
            AddHandler label.Click, Sub() RaiseEvent AlertClick(Me, EventArgs.Empty)
            AddHandler alert.FormClosing, Sub() RaiseEvent FormClosing(Me, EventArgs.Empty)
            alert.Controls.Add(label)
            alert.Show(owner)
        End Sub
    End Class
End Namespace
