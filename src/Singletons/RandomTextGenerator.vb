' Holds random-text settings: a length Tamaño, a digits-only flag defaulting to True, one reused
' Random, and two patterns, digits and letters, that SetPrefix and SetSuffix replace.
Namespace Singletons
Public Class RandomTextGenerator
    Private _patron1 As String = "[0-9]"
    Private _patron2 As String = "[A-Za-z]"

    Property Tamaño As Integer = PrimaryResource.GetConstant(1333868)
    Private _charSet1 As Char()
    Private _charSet2 As Char()
    Private _random As New Random()
    Property SoloNumeros As Boolean = True

    Protected Friend Sub SetPrefix(value As String)
        _patron1 = value
    End Sub

    Protected Friend Sub SetSuffix(value As String)
        _patron2 = value
    End Sub
End Class
End Namespace
