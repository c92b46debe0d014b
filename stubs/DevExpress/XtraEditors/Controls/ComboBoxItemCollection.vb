' Plain stand-in for DevExpress.XtraEditors.Controls.ComboBoxItemCollection: a list of items, mirrored into the owning ComboBox.
Namespace DevExpress.XtraEditors.Controls
    ''' <summary>
    ''' Has no BeginUpdate/EndUpdate, unlike DevExpress's ComboBoxItemCollection, so each added item
    ''' reaches the ComboBox at once.
    ''' </summary>
    Public Class ComboBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of Object)

        Private ReadOnly _owner As Func(Of ComboBox)

        Public Sub New(owner As Func(Of ComboBox))
            _owner = owner
        End Sub

        Private ReadOnly Property Box As ComboBox
            Get
                Return _owner()
            End Get
        End Property

        Public Sub AddRange(values As Object())
            For Each value In values
                Add(value)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item)
            If Box IsNot Nothing Then Box.Items.Insert(index, item)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            If Box IsNot Nothing Then Box.Items.RemoveAt(index)
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As Object)
            MyBase.SetItem(index, item)
            If Box IsNot Nothing Then Box.Items(index) = item
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Box IsNot Nothing Then Box.Items.Clear()
        End Sub
    End Class
End Namespace
