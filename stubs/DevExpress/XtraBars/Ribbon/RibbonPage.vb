' Plain stand-in for DevExpress.XtraBars.Ribbon.RibbonPage: a component holding the groups a ribbon shows on one tab.
Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonPage
        Inherits Component

        Public Property Name As String = ""
        Public Property Text As String = ""
        Public ReadOnly Property Groups As New List(Of RibbonPageGroup)
    End Class
End Namespace
