' Plain stand-in for DevExpress.XtraBars.BarCheckItem: a BarItem whose button toggles Checked.
Namespace DevExpress.XtraBars
    Public Class BarCheckItem
        Inherits BarItem

        Private _checked As Boolean

        Public Event CheckedChanged As ItemClickEventHandler

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If value = _checked Then Return
                _checked = value
                For Each b In Buttons
                    DirectCast(b, ToolStripButton).Checked = value
                Next
                RaiseEvent CheckedChanged(Me, New ItemClickEventArgs(Me))
            End Set
        End Property

        Protected Overrides Sub OnClick()
            Checked = Not Checked
            MyBase.OnClick()
        End Sub

        Protected Overrides Function NewButton() As ToolStripItem
            Return New ToolStripButton() With {.Checked = _checked}
        End Function
    End Class
End Namespace
