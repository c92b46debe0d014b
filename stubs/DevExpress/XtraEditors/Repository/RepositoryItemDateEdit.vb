' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemDateEdit: a RepositoryItemButtonEdit holding a date editor's settings.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit

        Public ReadOnly Property VistaTimeProperties As New RepositoryItemTimeEdit()
    End Class
End Namespace
