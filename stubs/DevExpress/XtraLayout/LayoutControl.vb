' Plain stand-in for DevExpress.XtraLayout.LayoutControl: a WinForms Panel that stacks the controls its Root's items name, each beside the item's caption.
Namespace DevExpress.XtraLayout
    Public Class LayoutControl
        Inherits Panel
        Implements ISupportInitialize

        Private _root As LayoutControlGroup

        Public Sub New()
            AutoScroll = True
        End Sub

        ''' <summary>
        ''' These focus settings are kept but never read, so they change nothing here.
        ''' </summary>
        Public ReadOnly Property OptionsFocus As New OptionsFocus()

        Public Property Root As LayoutControlGroup
            Get
                Return _root
            End Get
            Set(value As LayoutControlGroup)
                _root = value
                PerformLayout()
            End Set
        End Property

        ' The items that name a control of this panel, group by group, from the top.
        Private Function ShownItems(group As LayoutGroup) As IEnumerable(Of LayoutControlItem)
            Dim found As New List(Of LayoutControlItem)
            If group Is Nothing Then Return found
            For Each item In group.Items.OrderBy(Function(i) i.Location.Y).ThenBy(Function(i) i.Location.X)
                Dim controlItem = TryCast(item, LayoutControlItem)
                If controlItem IsNot Nothing AndAlso controlItem.Control IsNot Nothing AndAlso Controls.Contains(controlItem.Control) Then found.Add(controlItem)
                If TypeOf item Is LayoutGroup Then found.AddRange(ShownItems(DirectCast(item, LayoutGroup)))
            Next
            Return found
        End Function

        Private Function CaptionWidth(items As IEnumerable(Of LayoutControlItem)) As Integer
            Dim captions = items.Where(Function(i) i.TextVisible AndAlso i.Text <> String.Empty).Select(Function(i) TextRenderer.MeasureText(i.Text, Font).Width + 6)
            Return If(captions.Any(), captions.Max(), 0)
        End Function

        ''' <summary>
        ''' Unlike DevExpress, each item's Size and Padding are ignored. Controls are stacked top to
        ''' bottom, ordered by Location Y and then X. Each keeps its own height and is stretched
        ''' across the panel, to the right of the widest caption.
        ''' </summary>
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim items = ShownItems(_root)
            Dim left = CaptionWidth(items)
            Dim top = AutoScrollPosition.Y + 2
            For Each item In items
                item.Control.SetBounds(left + 2, top, Math.Max(ClientSize.Width - left - 4, 20), item.Control.Height)
                top += item.Control.Height + 4
            Next
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each item In ShownItems(_root).Where(Function(i) i.TextVisible)
                TextRenderer.DrawText(e.Graphics, item.Text, Font, New Point(2, item.Control.Top + 3), ForeColor)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            PerformLayout()
        End Sub
    End Class
End Namespace
