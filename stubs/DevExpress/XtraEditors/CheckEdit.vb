' Plain stand-in for DevExpress.XtraEditors.CheckEdit: a WinForms CheckBox whose EditValue is Checked.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    Public Class CheckEdit
        Inherits CheckBox

        Private _properties As RepositoryItemCheckEdit

        Public Event EditValueChanged As EventHandler

        Public Property MenuManager As Object
        Public Property StyleController As Object

        Public ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                If _properties Is Nothing Then
                    _properties = CreateProperties()
                    _properties.OwnerEdit = Me
                End If
                Return _properties
            End Get
        End Property

        Protected Overridable Function CreateProperties() As RepositoryItemCheckEdit
            Return New RepositoryItemCheckEdit()
        End Function

        ' Nothing and DBNull leave it unchecked.
        Public Property EditValue As Object
            Get
                ' Always a Boolean here, while DevExpress's CheckEdit keeps the value it was
                ' given, such as Nothing or its ValueChecked value.
                Return Checked
            End Get
            Set(v As Object)
                Checked = If(v Is Nothing OrElse IsDBNull(v), False, CBool(v))
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            RaiseEvent EditValueChanged(Me, e)
            Properties.RaiseEditValueChanged(Me, e)
        End Sub
    End Class
End Namespace
