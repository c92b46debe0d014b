' Plain stand-in for DevExpress.XtraEditors.Camera.CameraControl: a WinForms Panel (no camera device here).
Namespace DevExpress.XtraEditors.Camera
    Public Class CameraControl
        Inherits Panel
    End Class
End Namespace
