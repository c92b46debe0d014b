' Plain stand-in for DevExpress.XtraReports.UI.XRPictureBox: a report element holding an image.
Namespace DevExpress.XtraReports.UI
    Public Class XRPictureBox
        Inherits XRControl

        Public Property Image As Image
    End Class
End Namespace
