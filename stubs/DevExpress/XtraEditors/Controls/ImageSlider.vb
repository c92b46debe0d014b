' Plain stand-in for DevExpress.XtraEditors.Controls.ImageSlider: a WinForms PictureBox.
Namespace DevExpress.XtraEditors.Controls
    Public Class ImageSlider
        Inherits PictureBox
    End Class
End Namespace
