' Names the two columns a lookup binds to. ValueField names the value column and DisplayField the
' display column; they default to "codigo" and "nombre" until a caller overrides them.
Namespace Singletons
Public NotInheritable Class LookupBinding
    Private _ValueField As String
    Property ValueField() As String
        Get
            Return _ValueField
        End Get

        Set(ByVal value As String)
            _ValueField = value
        End Set
    End Property
    Private _DisplayField As String
    Property DisplayField() As String
        Get
            Return _DisplayField
        End Get

        Set(ByVal value As String)
            _DisplayField = value
        End Set
    End Property


    Sub New()
        ValueField = "codigo"
        DisplayField = "nombre"

    End Sub

End Class
End Namespace
