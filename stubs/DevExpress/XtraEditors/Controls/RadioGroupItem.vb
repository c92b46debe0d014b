' Plain stand-in for DevExpress.XtraEditors.Controls.RadioGroupItem: a plain class pairing a value with its caption.
Namespace DevExpress.XtraEditors.Controls
    Public Class RadioGroupItem
        Public Sub New()
        End Sub

        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub

        Public Property Value As Object
        Public Property Description As String = ""
    End Class

    Public Class RadioGroupItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RadioGroupItem)

        ' Called whenever the list changes, so that the owning RadioGroup shows it again.
        Friend Changed As Action

        Public Sub AddRange(values As RadioGroupItem())
            For Each value In values
                Add(value)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, value As RadioGroupItem)
            MyBase.InsertItem(index, value)
            Changed?.Invoke()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Changed?.Invoke()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Changed?.Invoke()
        End Sub
    End Class
End Namespace
