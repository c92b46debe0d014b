' Quartz job listener that copies a finished job's result into the user session's log. Only
' JobWasExecuted does any work, and only when a session exists, the job left a non-Nothing Result
' and the session's Modo converts to 1. The other two callbacks return an already completed task,
' so the scheduler never waits on this listener.
Imports Quartz

Namespace Singletons
Friend NotInheritable Class ErrorLogListener
    Implements IJobListener


    Public ReadOnly Property Name() As String Implements IJobListener.Name
        Get
            Return "ErrorLogListener"
        End Get
    End Property

    Public Function JobExecutionVetoed(ByVal context As IJobExecutionContext, Optional ByVal cancellationToken As Threading.CancellationToken = Nothing) As Task Implements IJobListener.JobExecutionVetoed
        Return Task.CompletedTask
    End Function

    Public Function JobToBeExecuted(ByVal context As IJobExecutionContext, Optional ByVal cancellationToken As Threading.CancellationToken = Nothing) As Task Implements IJobListener.JobToBeExecuted
        Return Task.CompletedTask
    End Function

    Public Function JobWasExecuted(ByVal context As IJobExecutionContext, ByVal jobException As JobExecutionException, Optional ByVal cancellationToken As Threading.CancellationToken = Nothing) As Task Implements IJobListener.JobWasExecuted
        ' Checking the session first keeps the Modo lookup from running on Nothing.
        If AppGlobals.UserSession IsNot Nothing Then
            If context.Result IsNot Nothing AndAlso CInt(AppGlobals.UserSession.Modo) = 1 Then
                AppGlobals.UserSession.Log.Agregar(CStr(context.Result))
            End If
        End If
        Return Task.CompletedTask
    End Function
End Class
End Namespace
