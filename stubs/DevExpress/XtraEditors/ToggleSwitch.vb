' Plain stand-in for DevExpress.XtraEditors.ToggleSwitch: a CheckEdit (CheckBox).
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    Public Class ToggleSwitch
        Inherits CheckEdit

        Public Shadows ReadOnly Property Properties As RepositoryItemToggleSwitch
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemToggleSwitch)
            End Get
        End Property

        Protected Overrides Function CreateProperties() As RepositoryItemCheckEdit
            Return New RepositoryItemToggleSwitch()
        End Function
    End Class
End Namespace
