' Plain stand-in for DevExpress.XtraEditors.GridLookUpEdit: a LookUpEditBase (ComboBox) bound to DataSource/DisplayMember/ValueMember.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    ''' <summary>
    ''' A plain list here, not DevExpress's grid popup.
    ''' </summary>
    Public Class GridLookUpEdit
        Inherits LookUpEditBase

        Public Shadows ReadOnly Property Properties As RepositoryItemGridLookUpEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemGridLookUpEdit)
            End Get
        End Property

        Protected Overrides Function CreateProperties() As RepositoryItemLookUpEditBase
            Return New RepositoryItemGridLookUpEdit()
        End Function
    End Class
End Namespace
