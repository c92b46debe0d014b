' Only stores the DataTable passed to the constructor; nothing here reads it.
Namespace Singletons
Public NotInheritable Class TableBinding

    Private Tabla As System.Data.DataTable

    Sub New(ByRef Tabla As System.Data.DataTable)
        Me.Tabla = Tabla
    End Sub
End Class
End Namespace
