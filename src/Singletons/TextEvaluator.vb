' Pulls a named function call out of a text. The nested class checks that the name occurs, cuts
' from it to an end marker, and splits the body into name/value parameters, all from its
' constructor.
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
            Me.TextoEvaluar = Texto
            ' This runs while the separator properties still hold their initial empty values,
            ' because callers can only set them after New returns.
            If EsFuncionValida() Then
                ProcesarFuncion()
            End If
        End Sub

        ''' <summary>
        ''' The text is valid when it holds the function's name.
        ''' </summary>
        Private Function EsFuncionValida() As Boolean
            ' The empty check matters because any string contains the empty string.
            IsValid = TextoFuncion <> "" AndAlso TextoEvaluar.Contains(TextoFuncion)
            If Not IsValid Then LastError = TextoFuncion
            Return IsValid
        End Function

        ''' <summary>
        ''' Takes the function's full text, from its name to FinFuncionChar, and reads its
        ''' parameters as name/value pairs.
        ''' </summary>
        Private Sub ProcesarFuncion()
            Dim inicio As Integer = TextoEvaluar.IndexOf(TextoFuncion)
            Dim fin As Integer = If(FinFuncionChar = "", -1, TextoEvaluar.IndexOf(FinFuncionChar, inicio + TextoFuncion.Length))
            ' With no end marker, the end of the text is used; subtracting the marker length
            ' offsets its re-addition below.
            If fin < 0 Then fin = TextoEvaluar.Length - FinFuncionChar.Length
            ' For example, text "x=SUM(a=1,b)", name "SUM(" and marker ")" give start 2 and end
            ' 11, so this is "SUM(a=1,b)" and the body is "a=1,b".
            FullFunctionText = TextoEvaluar.Substring(inicio, fin + FinFuncionChar.Length - inicio)
            Dim cuerpo As String = TextoEvaluar.Substring(inicio + TextoFuncion.Length, fin - inicio - TextoFuncion.Length)
            Parametros.Clear()
            For Each parametro As String In cuerpo.Split({SeparadorParametros}, StringSplitOptions.RemoveEmptyEntries)
                ' A limit of 2 keeps later separators in the value: "a=b=c" gives key "a" and
                ' value "b=c".
                Dim datos As String() = parametro.Split({SeparadorDatosParametro}, 2, StringSplitOptions.None)
                ' Duplicate names overwrite, so the last one wins; a name with no separator gets
                ' an empty value.
                Parametros(datos(0)) = If(datos.Length > 1, datos(1), "")
            Next
        End Sub
    End Class

End Class
End Namespace
