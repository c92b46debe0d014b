' Plain stand-in for DevExpress.XtraBars.Navigation.AccordionContentContainer: a plain WinForms Panel.
Namespace DevExpress.XtraBars.Navigation
    Public Class AccordionContentContainer
        Inherits Panel
    End Class
End Namespace
