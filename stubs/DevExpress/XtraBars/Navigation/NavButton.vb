' Plain stand-in for DevExpress.XtraBars.Navigation.NavButton: a plain component.
Namespace DevExpress.XtraBars.Navigation
    Public Class NavButton
        Inherits Component
    End Class
End Namespace
