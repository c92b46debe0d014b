' Plain stand-in for DevExpress.XtraEditors.PictureEdit: a WinForms PictureBox whose EditValue is an Image or the bytes of one.
Imports System.IO
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    ''' <summary>
    ''' No context menu for loading or saving the picture, unlike DevExpress's PictureEdit.
    ''' </summary>
    Public Class PictureEdit
        Inherits PictureBox

        Private _properties As RepositoryItemPictureEdit
        Private _editValue As Object

        Public Event EditValueChanged As EventHandler
        Public Event ConvertEditValue As ConvertEditValueEventHandler

        Public Property MenuManager As Object
        Public Property StyleController As Object

        Public ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                If _properties Is Nothing Then
                    _properties = New RepositoryItemPictureEdit()
                    _properties.OwnerEdit = Me
                End If
                Return _properties
            End Get
        End Property

        ' Keeps the value as given (bytes stay bytes) and shows the image it holds.
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(v As Object)
                Dim e As New ConvertEditValueEventArgs(v)
                RaiseEvent ConvertEditValue(Me, e)
                _editValue = e.Value
                If TypeOf _editValue Is Image Then
                    Image = DirectCast(_editValue, Image)
                ElseIf TypeOf _editValue Is Byte() AndAlso DirectCast(_editValue, Byte()).Length > 0 Then
                    Try
                        Image = System.Drawing.Image.FromStream(New MemoryStream(DirectCast(_editValue, Byte())))
                    Catch ex As ArgumentException
                        Image = Nothing
                    End Try
                Else
                    Image = Nothing
                End If
                ' Raised on every set, even an unchanged value, where DevExpress editors raise
                ' EditValueChanged only on a real change.
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                Properties.RaiseEditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property
    End Class
End Namespace
