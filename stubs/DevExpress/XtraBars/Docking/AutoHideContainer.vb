' Plain stand-in for DevExpress.XtraBars.Docking.AutoHideContainer: a plain WinForms Panel.
Namespace DevExpress.XtraBars.Docking
    Public Class AutoHideContainer
        Inherits Panel
    End Class
End Namespace
