' Plain stand-in for DevExpress.XtraBars.Commands.CommandBarGalleryDropDown: a plain component.
Namespace DevExpress.XtraBars.Commands
    Public Class CommandBarGalleryDropDown
        Inherits Component
    End Class
End Namespace
