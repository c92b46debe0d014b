' Carries an operation's outcome: it starts as Success with empty Mensaje and ErrorMsg, and
' ErrorException stays Nothing until a caller sets it.
Namespace Singletons
Public NotInheritable Class OperationResult
    Enum OperationStatus
        Success = 0
        Failure = 1
    End Enum

    Property Status As OperationStatus
    Property Mensaje As String
    Property ErrorMsg As String
    Property ErrorException As Exception

    Sub New()
        Status = OperationStatus.Success
        ErrorMsg = ""
        Mensaje = ""
    End Sub

End Class
End Namespace
