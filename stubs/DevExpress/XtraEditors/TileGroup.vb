' Plain stand-in for DevExpress.XtraEditors.TileGroup: a component holding the TileItems its TileControl shows.
Namespace DevExpress.XtraEditors
    Public Class TileGroup
        Inherits Component

        Public Property Name As String = ""
        Public Property Text As String = ""
        Public ReadOnly Property Items As New TileItemCollection(Me)

        ' The TileControl that shows this group, if any.
        Friend Owner As TileControl
    End Class

    Public Class TileItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of TileItem)

        Private ReadOnly _group As TileGroup

        Public Sub New(group As TileGroup)
            _group = group
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As TileItem)
            MyBase.InsertItem(index, item)
            _group.Owner?.ShowTiles()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _group.Owner?.ShowTiles()
        End Sub
    End Class
End Namespace
