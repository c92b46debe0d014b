' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItem: a component holding an editor's settings and its events.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        ' The editor control these settings belong to; Nothing for a grid's repository item.
        Friend OwnerEdit As Control
        Private _readOnly As Boolean

        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public Property NullText As String = ""
        Public Property AllowNullInput As DevExpress.Utils.DefaultBoolean
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property DisplayFormat As New DevExpress.Utils.FormatInfo()
        Public ReadOnly Property EditFormat As New DevExpress.Utils.FormatInfo()

        Public Event EditValueChanged As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                If TypeOf OwnerEdit Is TextBoxBase Then
                    DirectCast(OwnerEdit, TextBoxBase).ReadOnly = value
                ElseIf OwnerEdit IsNot Nothing Then
                    ' Other editors are disabled, so they grey out and take no focus, where
                    ' DevExpress's ReadOnly leaves an editor focusable and looking enabled.
                    OwnerEdit.Enabled = Not value
                End If
            End Set
        End Property

        Friend Sub RaiseEditValueChanged(sender As Object, e As EventArgs)
            RaiseEvent EditValueChanged(sender, e)
        End Sub

        Friend Sub RaiseKeyDown(sender As Object, e As KeyEventArgs)
            RaiseEvent KeyDown(sender, e)
        End Sub

        Friend Sub RaiseKeyPress(sender As Object, e As KeyPressEventArgs)
            RaiseEvent KeyPress(sender, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
