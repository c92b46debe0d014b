' Plain stand-in for DevExpress.XtraBars.Navigation.AccordionControl: a plain WinForms Panel.
Namespace DevExpress.XtraBars.Navigation
    Public Class AccordionControl
        Inherits Panel
    End Class
End Namespace
