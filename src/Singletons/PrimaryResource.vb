' Plain stand-in for PrimaryResource, which hands out the program's hidden numeric constants.
' The hidden values are not part of the program's files: this stand-in reads nothing and every
' member returns its type's default (0, 0.0, 0D, Nothing). Nothing is decoded here.
Namespace Singletons
    Friend NotInheritable Class PrimaryResource
        Friend Shared Function GetConstant(ByVal id As Integer) As Integer
            Return 0
        End Function

        Friend Shared Function GetNumber(ByVal id As Integer) As Double
            Return 0.0
        End Function

        Friend Shared Function GetDouble(ByVal id As Integer) As Double
            Return 0.0
        End Function

        Friend Shared Function GetDoubleConstant(ByVal id As Integer) As Double
            Return 0.0
        End Function

        Friend Shared Function GetDecimalConstant(ByVal id As Integer) As Decimal
            Return 0D
        End Function

        Friend Shared Function GetSingleConstant(ByVal id As Integer) As Single
            Return 0.0F
        End Function

        Friend Shared Function GetValue(ByVal id As Integer) As Object
            Return Nothing
        End Function
    End Class
End Namespace
