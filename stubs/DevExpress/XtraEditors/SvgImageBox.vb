' Plain stand-in for DevExpress.XtraEditors.SvgImageBox: a WinForms PictureBox.
Namespace DevExpress.XtraEditors
    Public Class SvgImageBox
        Inherits PictureBox
    End Class
End Namespace
