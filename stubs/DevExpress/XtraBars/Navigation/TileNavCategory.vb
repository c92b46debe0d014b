' Plain stand-in for DevExpress.XtraBars.Navigation.TileNavCategory: a plain component.
Namespace DevExpress.XtraBars.Navigation
    Public Class TileNavCategory
        Inherits Component
    End Class
End Namespace
