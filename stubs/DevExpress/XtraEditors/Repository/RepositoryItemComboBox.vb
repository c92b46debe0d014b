' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemComboBox: a RepositoryItemButtonEdit with the list's Items.
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit

        Private _items As ComboBoxItemCollection

        Public ReadOnly Property Items As ComboBoxItemCollection
            Get
                If _items Is Nothing Then _items = New ComboBoxItemCollection(Function() TryCast(OwnerEdit, ComboBox))
                Return _items
            End Get
        End Property
    End Class
End Namespace
