' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemToggleSwitch: a RepositoryItemCheckEdit.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemToggleSwitch
        Inherits RepositoryItemCheckEdit
    End Class
End Namespace
