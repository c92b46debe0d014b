' Plain stand-in for DevExpress.XtraBars.RibbonGalleryBarItem: a BarItem whose click raises GalleryItemClick.
Namespace DevExpress.XtraBars
    Public Class RibbonGalleryBarItem
        Inherits BarItem

        Public Event GalleryItemClick As EventHandler

        Protected Overrides Sub OnClick()
            MyBase.OnClick()
            RaiseEvent GalleryItemClick(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
