Namespace Singletons
Partial Public Class QueryParameters

    ''' <summary>
    ''' The constructor sets this to a new empty list before the parameter string is processed.
    ''' </summary>
    Private _Datos As ArrayList

    Public Property ParametroString As String

    Public Property Parametro As Hashtable

    Public Sub New(ByVal ParamString As String)
        Me.ParametroString = ""
        Me._Datos = New ArrayList
        ' Assigns the implicit backing field of the auto-property Parametro directly, so the table
        ' exists before Recompone_Variables_Original runs.
        Me._Parametro = New Hashtable
        ' The parameter string is stored before Recompone_Variables_Original runs.
        Me.ParametroString = ParamString
        Recompone_Variables_Original()
    End Sub

    Private Sub Recompone_Variables_Original()
    End Sub

End Class
End Namespace
