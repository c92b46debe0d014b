' Sealed class carrying one read-write string property, FolioPedidoOpened, with no other logic.
Namespace Singletons
Public NotInheritable Class ProductOrderForm
    Public Property FolioPedidoOpened As String

End Class

End Namespace
