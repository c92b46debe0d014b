' Plain stand-ins for the hidden-value accessors that ShiftCutForm's field initializers call
' (a.p.c, a.p.d, b.d.j and GarveRen.getKey). The hidden strings, constants and the key built from
' them are not part of the program's files: these read nothing, build no key and return their
' type's default (String.Empty, 0). Nothing is decoded here.
Namespace Singletons
    Friend NotInheritable Class a
        Friend NotInheritable Class p
            Friend Shared Function c(ByVal id As Integer, ByVal first As Integer, ByVal second As Integer) As String
                Return String.Empty
            End Function

            Friend Shared Function d(ByVal id As Integer, ByVal first As Integer, ByVal second As Integer) As Integer
                Return 0
            End Function
        End Class
    End Class

    Friend NotInheritable Class b
        Friend NotInheritable Class d
            Friend Shared Function j() As String
                Return String.Empty
            End Function
        End Class
    End Class

    Friend NotInheritable Class GarveRen
        Friend Shared Function getKey(ByVal value As String, ByVal seed As String) As String
            Return String.Empty
        End Function
    End Class
End Namespace
