Namespace Singletons
Partial Friend NotInheritable Class TextEvaluator
    Public Property TextoEvaluar As String = ""

    Public Sub New(Texto As String)
        TextoEvaluar = Texto
    End Sub

    Partial Public NotInheritable Class FunctionExpression
        Private TextoFuncion As String = ""
        Public Property TextoEvaluar As String = ""
        Public Property Parametros As New Hashtable
        Public Property FullFunctionText As String = ""
        Public Property IsValid As Boolean = False
        Public Property LastError As String = ""
        Public Property SeparadorParametros As String = ""
        Public Property SeparadorDatosParametro As String = ""
        Public Property FinFuncionChar As String = ""

        Public Sub New(FuncionTexto As String, Texto As String)
            TextoFuncion = FuncionTexto
            ' Both texts are assigned before EsFuncionValida runs, so they are in place for the
            ' check.
            Me.TextoEvaluar = Texto
            ' When the check fails the object is still built without an exception, so callers must
            ' inspect it.
            If EsFuncionValida() Then
                ProcesarFuncion()
            End If
        End Sub
    End Class

End Class
End Namespace
