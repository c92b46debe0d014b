' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox: a RepositoryItemComboBox whose Items pair a caption and a value with an image index.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItemComboBox

        Public Property SmallImages As Object
        ''' <summary>
        ''' These items are kept apart from the base Items, so the owning ComboBox never lists them,
        ''' unlike DevExpress, which shows them in the drop-down.
        ''' </summary>
        Public Shadows ReadOnly Property Items As New ImageComboBoxItemCollection()
    End Class

    Public Class ImageComboBoxItem
        Public Sub New(description As String, value As Object, imageIndex As Integer)
            Me.Description = description
            Me.Value = value
            Me.ImageIndex = imageIndex
        End Sub

        Public Property Description As String
        Public Property Value As Object
        Public Property ImageIndex As Integer

        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

    Public Class ImageComboBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of ImageComboBoxItem)

        Public Overloads Sub Add(description As String, value As Object, imageIndex As Integer)
            Add(New ImageComboBoxItem(description, value, imageIndex))
        End Sub
    End Class
End Namespace
