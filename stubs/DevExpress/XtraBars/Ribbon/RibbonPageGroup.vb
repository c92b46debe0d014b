' Plain stand-in for DevExpress.XtraBars.Ribbon.RibbonPageGroup: a component holding the item links a ribbon page shows.
Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonPageGroup
        Inherits Component

        Public Property Name As String = ""
        Public Property Text As String = ""
        Public ReadOnly Property ItemLinks As New List(Of BarItem)
    End Class
End Namespace
