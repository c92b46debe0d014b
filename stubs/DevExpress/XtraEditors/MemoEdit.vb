' Plain stand-in for DevExpress.XtraEditors.MemoEdit: a multiline TextEdit (TextBox).
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            ' Enter may trigger AcceptButton here, where DevExpress's MemoEdit adds a line.
            Multiline = True
            ScrollBars = ScrollBars.Vertical
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemMemoEdit()
        End Function
    End Class
End Namespace
