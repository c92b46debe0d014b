' Plain stand-in for DevExpress.XtraEditors.LookUpEdit: a LookUpEditBase (ComboBox) bound to DataSource/DisplayMember/ValueMember.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    Public Class LookUpEdit
        Inherits LookUpEditBase

        ' Raised by a lookup that lets the user type a value its list lacks; this one lists only its rows.
        Public Event ProcessNewValue As DevExpress.XtraEditors.Controls.ProcessNewValueEventHandler

        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemLookUpEdit)
            End Get
        End Property

        Protected Overrides Function CreateProperties() As RepositoryItemLookUpEditBase
            Return New RepositoryItemLookUpEdit()
        End Function
    End Class
End Namespace
