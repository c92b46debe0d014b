' Plain stand-in for DevExpress.XtraEditors.ColorPickEdit: a read-only TextEdit (TextBox) showing a Color; a click picks another in a ColorDialog.
Namespace DevExpress.XtraEditors
    Public Class ColorPickEdit
        Inherits TextEdit

        Private _color As Color = Color.Empty

        Public Event ColorChanged As EventHandler

        Public Sub New()
            [ReadOnly] = True
        End Sub

        Public Property Color As Color
            Get
                Return _color
            End Get
            Set(value As Color)
                If value = _color Then Return
                _color = value
                BackColor = If(value.IsEmpty, SystemColors.Window, value)
                EditValue = value
                RaiseEvent ColorChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>
        ''' Any click opens a ColorDialog, where DevExpress's ColorPickEdit shows its own drop-down
        ''' palette.
        ''' </summary>
        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Using dialog As New ColorDialog With {.Color = _color}
                If dialog.ShowDialog(Me) = DialogResult.OK Then Color = dialog.Color
            End Using
        End Sub
    End Class
End Namespace
