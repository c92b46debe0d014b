' One-line helper that AppConfig and SalesForm2 call for a new array of n elements.
Friend NotInheritable Class ArrayFactory
    Friend Shared Function moqw(ByVal length As Integer) As String()
        Return New String(length - 1) {}
    End Function

    Friend Shared Function Create(ByVal length As Integer) As Object()
        Return New Object(length - 1) {}
    End Function
End Class
