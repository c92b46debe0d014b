' Holds an identifier and a name as two plain strings, with no validation.
Namespace Singletons
    Public NotInheritable Class Waiter

        Private _IDMesero As String
        Private _NombreMesero As String

        ''' <summary>
        ''' Both values start as empty strings rather than Nothing, so they are never Nothing unless
        ''' a caller assigns Nothing.
        ''' </summary>
        Public Sub New()
            IDMesero = ""
            NombreMesero = ""
        End Sub

        Public Property IDMesero() As String
            Set(ByVal value As String)
                _IDMesero = value
            End Set
            Get
                Return _IDMesero
            End Get
        End Property
        Public Property NombreMesero() As String
            Set(ByVal value As String)
                _NombreMesero = value
            End Set
            Get
                Return _NombreMesero
            End Get
        End Property

    End Class
End Namespace
