' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup: a RepositoryItem holding a radio group's Items.
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        Public ReadOnly Property Items As New RadioGroupItemCollection()
    End Class
End Namespace
