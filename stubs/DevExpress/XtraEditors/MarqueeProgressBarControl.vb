' Plain stand-in for DevExpress.XtraEditors.MarqueeProgressBarControl: a WinForms ProgressBar in marquee style.
Namespace DevExpress.XtraEditors
    Public Class MarqueeProgressBarControl
        Inherits ProgressBar
    End Class
End Namespace
