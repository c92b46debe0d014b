' Plain stand-in for DevExpress.XtraLayout.LayoutGroup: a plain component holding layout items in order.
Namespace DevExpress.XtraLayout
    Public Class LayoutGroup
        Inherits BaseLayoutItem

        Public ReadOnly Property Items As New List(Of BaseLayoutItem)
    End Class
End Namespace
