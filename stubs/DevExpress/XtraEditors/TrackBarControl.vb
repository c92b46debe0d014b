' Plain stand-in for DevExpress.XtraEditors.TrackBarControl: a WinForms TrackBar.
Namespace DevExpress.XtraEditors
    Public Class TrackBarControl
        Inherits TrackBar
    End Class
End Namespace
