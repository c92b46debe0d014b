' Plain stand-in for DevExpress.XtraEditors.TileItem: a component that its TileControl shows as a button; a click on it raises ItemClick.
Namespace DevExpress.XtraEditors
    Public Class TileItem
        Inherits Component

        Public Property Name As String = ""
        Private _text As String = ""

        ' The button its TileControl shows for it.
        Friend Shown As Button

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                If Shown IsNot Nothing Then Shown.Text = value
            End Set
        End Property

        Public Event ItemClick As TileItemClickEventHandler

        Public Sub PerformItemClick()
            RaiseEvent ItemClick(Me, New TileItemEventArgs(Me))
        End Sub
    End Class

    Public Class TileItemEventArgs
        Inherits EventArgs

        Public Sub New(item As TileItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As TileItem
    End Class

    Public Delegate Sub TileItemClickEventHandler(sender As Object, e As TileItemEventArgs)
End Namespace
