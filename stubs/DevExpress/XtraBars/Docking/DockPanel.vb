' Plain stand-in for DevExpress.XtraBars.Docking.DockPanel: a plain WinForms Panel.
Namespace DevExpress.XtraBars.Docking
    Public Class DockPanel
        Inherits Panel
    End Class
End Namespace
