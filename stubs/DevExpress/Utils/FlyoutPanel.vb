' Plain stand-in for DevExpress.Utils.FlyoutPanel: a WinForms Panel.
Namespace DevExpress.Utils
    Public Class FlyoutPanel
        Inherits Panel
    End Class
End Namespace
