' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit: a RepositoryItemButtonEdit.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemCalcEdit
        Inherits RepositoryItemButtonEdit
    End Class
End Namespace
