' Construction checks the table: with no rows, the constructor throws MessageBoxException carrying
' an error icon and SecondaryResource.GetString2 text.
Namespace Singletons
Public NotInheritable Class TableValidator

    Private Tabla As System.Data.DataTable

    Sub New(ByRef Tabla As System.Data.DataTable)
        Me.Tabla = Tabla
        If Me.Tabla.Rows.Count = 0 Then 'Validamos que el documento tenga partidas
            Throw New MessageBoxException(SecondaryResource.GetString2(3184187), System.Windows.Forms.MessageBoxIcon.Error)
        End If

    End Sub

End Class
End Namespace
