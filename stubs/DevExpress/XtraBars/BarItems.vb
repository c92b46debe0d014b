' Plain stand-in for the item collection of a DevExpress.XtraBars.BarManager: a list that hands each added item its manager.
Namespace DevExpress.XtraBars
    Public Class BarItems
        Inherits System.Collections.ObjectModel.Collection(Of BarItem)

        Private ReadOnly _manager As BarManager

        Friend Sub New(manager As BarManager)
            _manager = manager
        End Sub

        Public Sub AddRange(items As IEnumerable(Of BarItem))
            For Each one In items
                Add(one)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BarItem)
            MyBase.InsertItem(index, item)
            item.Manager = _manager
        End Sub
    End Class
End Namespace
