' Plain stand-in for DevExpress.XtraBars.Navigation.TileNavSubItem: a plain component.
Namespace DevExpress.XtraBars.Navigation
    Public Class TileNavSubItem
        Inherits Component
    End Class
End Namespace
