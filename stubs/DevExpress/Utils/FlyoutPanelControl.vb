' Plain stand-in for DevExpress.Utils.FlyoutPanelControl: a WinForms Panel.
Namespace DevExpress.Utils
    Public Class FlyoutPanelControl
        Inherits Panel
    End Class
End Namespace
