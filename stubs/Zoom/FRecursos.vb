' Plain stand-in for Zoom.clases.FRecursos, the form resources of the company's shared library: a
' form's GUID is unique to each call.
Namespace Zoom.clases
    Public NotInheritable Class FRecursos
        Public Shared Function RecibeGUIDForm(ByVal Clave As String) As String
            Return Guid.NewGuid().ToString()
        End Function
    End Class
End Namespace
