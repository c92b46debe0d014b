Namespace Singletons
Partial Public NotInheritable Class SalesForm2

    ''' <summary>
    ''' The session's configuration, refreshed from each run of the sync jobs (SyncJobListener).
    ''' </summary>
    Public ReadOnly Property Configuracion As New SessionConfiguration

    ''' <summary>
    ''' The session's log, written by the job listeners.
    ''' </summary>
    Public ReadOnly Property Log As New Logger("")

    ''' <summary>
    ''' How the session was started; ErrorLogListener logs job results only in the Second mode.
    ''' </summary>
    Public Property Modo As StartMode

End Class

''' <summary>
''' The configuration a session holds: the tables the sync jobs bring, merged on each refresh.
''' </summary>
Public NotInheritable Class SessionConfiguration
    Public ReadOnly Property Lista As New DataSet

    Public Sub Actualizar(ByVal ds As DataSet)
        Lista.Merge(ds)
    End Sub
End Class

Partial Public NotInheritable Class Logger
    ''' <summary>
    ''' WriteToLog with the text alone.
    ''' </summary>
    Public Sub Agregar(ByVal Texto As String)
        WriteToLog(Texto, "", "", "")
    End Sub
End Class
End Namespace
