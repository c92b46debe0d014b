' Plain stand-in for DevExpress.XtraBars.Docking.ControlContainer: a plain WinForms Panel.
Namespace DevExpress.XtraBars.Docking
    Public Class ControlContainer
        Inherits Panel
    End Class
End Namespace
