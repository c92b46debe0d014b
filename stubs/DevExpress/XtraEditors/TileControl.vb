' Plain stand-in for DevExpress.XtraEditors.TileControl: a WinForms FlowLayoutPanel showing its groups' tiles as buttons; a click raises the tile's ItemClick.
Namespace DevExpress.XtraEditors
    Public Class TileControl
        Inherits FlowLayoutPanel

        Public ReadOnly Property Groups As New TileGroupCollection(Me)

        Public Sub New()
            AutoScroll = True
        End Sub

        ' Rebuilds one button per tile, group after group.
        Friend Sub ShowTiles()
            SuspendLayout()
            Controls.Clear()
            For Each group In Groups
                For Each item In group.Items
                    Dim tile = item
                    tile.Shown = New Button With {.Text = tile.Text, .Size = New Size(150, 80)}
                    ' Only the tile's own ItemClick is raised; this stub has no control-level
                    ' ItemClick, unlike DevExpress TileControl, which raises one too.
                    AddHandler tile.Shown.Click, Sub() tile.PerformItemClick()
                    Controls.Add(tile.Shown)
                Next
                If Controls.Count > 0 Then SetFlowBreak(Controls(Controls.Count - 1), True)
            Next
            ResumeLayout()
        End Sub
    End Class

    Public Class TileGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of TileGroup)

        Private ReadOnly _owner As TileControl

        Public Sub New(owner As TileControl)
            _owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As TileGroup)
            MyBase.InsertItem(index, item)
            item.Owner = _owner
            _owner.ShowTiles()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Item(index).Owner = Nothing
            MyBase.RemoveItem(index)
            _owner.ShowTiles()
        End Sub
    End Class
End Namespace
