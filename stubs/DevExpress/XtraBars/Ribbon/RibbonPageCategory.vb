' Plain stand-in for DevExpress.XtraBars.Ribbon.RibbonPageCategory: a component holding further pages a ribbon shows.
Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonPageCategory
        Inherits Component

        Public Property Name As String = ""
        Public Property Text As String = ""
        Public ReadOnly Property Pages As New List(Of RibbonPage)
    End Class
End Namespace
