' Plain stand-in for CLS_BASICS.HttpFunctions.GlobalVariables, the object IDs of the company's
' shared library: an ID names its object type and is unique to each call.
Namespace CLS_BASICS
    Public NotInheritable Class HttpFunctions
        Public NotInheritable Class GlobalVariables
            Public Enum ObjectType
                OrdenesProduccion
            End Enum

            Public Shared Function CObjectID(ByVal Tipo As ObjectType) As String
                Return Tipo.ToString() & "-" & Guid.NewGuid().ToString("N")
            End Function
        End Class
    End Class
End Namespace
