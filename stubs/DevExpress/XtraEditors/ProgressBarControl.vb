' Plain stand-in for DevExpress.XtraEditors.ProgressBarControl: a WinForms ProgressBar.
Namespace DevExpress.XtraEditors
    Public Class ProgressBarControl
        Inherits ProgressBar
    End Class
End Namespace
