' Keeps a cancellation flag, seeded by testing a PrimaryResource constant for nonzero, and a
' DevExpress BarEditItem. Its default from EditItemHolder.EditItem is overwritten by the
' constructor argument.
Imports DevExpress.XtraBars

Namespace Singletons

    Public NotInheritable Class CancelOperationControl

        Private _CancelarOperacion As Boolean = PrimaryResource.GetConstant(168156) <> 0
        Private _BarEditItem As BarEditItem = EditItemHolder.EditItem

        Public Sub New(item As BarEditItem)
            Me._BarEditItem = item
        End Sub

        Public Property CancelarOperacion As Boolean
            Get
                Return _CancelarOperacion
            End Get
            Set(value As Boolean)
                _CancelarOperacion = value
            End Set
        End Property

    End Class

End Namespace
