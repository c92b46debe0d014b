' Plain stand-in for DevExpress.XtraEditors.CalcEdit: a TextEdit (TextBox) holding a number.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    ''' <summary>
    ''' No drop-down calculator here, unlike DevExpress's CalcEdit.
    ''' </summary>
    Public Class CalcEdit
        Inherits TextEdit

        Public Shadows ReadOnly Property Properties As RepositoryItemCalcEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCalcEdit)
            End Get
        End Property

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemCalcEdit()
        End Function
    End Class
End Namespace
