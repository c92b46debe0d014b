' Plain stand-in for DevExpress.XtraBars.Navigation.TileNavItem: a plain component.
Namespace DevExpress.XtraBars.Navigation
    Public Class TileNavItem
        Inherits Component
    End Class
End Namespace
