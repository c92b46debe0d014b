' Plain stand-in for DevExpress.XtraEditors.PanelControl: a WinForms Panel.
Namespace DevExpress.XtraEditors
    Public Class PanelControl
        Inherits Panel
    End Class
End Namespace
