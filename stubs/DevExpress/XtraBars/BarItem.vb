' Plain stand-in for DevExpress.XtraBars.BarItem: a component raising ItemClick when a button that shows it is clicked.
Namespace DevExpress.XtraBars
    ''' <summary>
    ''' Only two visibility values exist here, while DevExpress also has OnlyInCustomizing and
    ''' OnlyInRuntime.
    ''' </summary>
    Public Enum BarItemVisibility
        Always
        Never
    End Enum

    Public Class BarItem
        Inherits Component

        ' The tool strip buttons that show this item; they follow its caption, state and visibility.
        Private ReadOnly _buttons As New List(Of ToolStripItem)
        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private _visibility As BarItemVisibility = BarItemVisibility.Always

        Public Property Name As String = ""
        Public Property Id As Integer
        Public Property Glyph As Image
        Public Property LargeGlyph As Image
        Public Property Manager As BarManager

        Public Event ItemClick As ItemClickEventHandler

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                RefreshButtons()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                For Each b In _buttons
                    b.Enabled = value
                Next
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(value As BarItemVisibility)
                _visibility = value
                For Each b In _buttons
                    b.Visible = value <> BarItemVisibility.Never
                Next
            End Set
        End Property

        Public Sub PerformClick()
            OnClick()
        End Sub

        Protected Overridable Sub OnClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub

        ' Shows the item's caption, or value, on one of its buttons.
        Protected Overridable Sub ShowOn(button As ToolStripItem)
            button.Text = _caption
        End Sub

        ' Makes the button a bar or ribbon shows for this item.
        Protected Overridable Function NewButton() As ToolStripItem
            Return New ToolStripButton()
        End Function

        Friend Function CreateButton(large As Boolean) As ToolStripItem
            Dim b = NewButton()
            ShowOn(b)
            b.Image = If(large AndAlso LargeGlyph IsNot Nothing, LargeGlyph, Glyph)
            b.Enabled = _enabled
            If _visibility = BarItemVisibility.Never Then b.Visible = False
            If large AndAlso b.Image IsNot Nothing Then b.TextImageRelation = TextImageRelation.ImageAboveText
            AddHandler b.Click, Sub() PerformClick()
            _buttons.Add(b)
            Return b
        End Function

        Protected ReadOnly Property Buttons As List(Of ToolStripItem)
            Get
                Return _buttons
            End Get
        End Property

        Protected Sub RefreshButtons()
            For Each b In _buttons
                ShowOn(b)
            Next
        End Sub
    End Class
End Namespace
