' Plain stand-in for SecondaryResource, which hands out the program's hidden strings.
' The hidden values are not part of the program's files: this stand-in reads nothing and
' returns String.Empty for every id. Nothing is decoded here.
Namespace Singletons
    Friend NotInheritable Class SecondaryResource
        Friend Shared Function GetString2(ByVal id As Integer) As String
            Return String.Empty
        End Function
    End Class
End Namespace
