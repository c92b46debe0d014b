' Plain stand-in for DevExpress.XtraBars.Navigation.AccordionControlElement: a plain component.
Namespace DevExpress.XtraBars.Navigation
    Public Class AccordionControlElement
        Inherits Component
    End Class
End Namespace
