Namespace Singletons
''' <summary>
''' Shared defaults of the lookups and records: the ID that stands for "none" (IDs start here
''' instead of 0) and the usual display and value columns of a lookup table.
''' </summary>
Module Publico
    Public Const Nulo As Integer = -1
    Public Const NombreColumna As String = "Nombre"
    Public Const IDColumna As String = "ID"
End Module
End Namespace
