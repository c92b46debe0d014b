' Plain stand-in for DevExpress.XtraEditors.Repository.RepositoryItemFontEdit: a RepositoryItemComboBox.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemFontEdit
        Inherits RepositoryItemComboBox
    End Class
End Namespace
