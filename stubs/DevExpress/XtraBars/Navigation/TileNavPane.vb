' Plain stand-in for DevExpress.XtraBars.Navigation.TileNavPane: a plain WinForms Panel.
Namespace DevExpress.XtraBars.Navigation
    Public Class TileNavPane
        Inherits Panel

        Public Event ElementClick As EventHandler
    End Class
End Namespace
