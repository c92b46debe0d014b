' Quartz listener that applies a sync job's result to the user session's configuration. After each
' run, while a session exists, JobWasExecuted turns context.Result into a DataSet through
' Job_Helper.getDataSet. A non-Nothing DataSet updates Configuracion, hands its Lista to
' ActualizarListaConfig and adds a log entry. The vetoed and before-run callbacks return a
' completed task.
Imports Quartz

Namespace Singletons
Friend NotInheritable Class SyncJobListener
    Implements IJobListener


    Public ReadOnly Property Name() As String Implements IJobListener.Name
        Get
            Return "SyncJobListener"
        End Get
    End Property

    Public Function JobExecutionVetoed(ByVal context As IJobExecutionContext, Optional ByVal cancellationToken As Threading.CancellationToken = Nothing) As Task Implements IJobListener.JobExecutionVetoed
        Return Task.CompletedTask
    End Function

    Public Function JobToBeExecuted(ByVal context As IJobExecutionContext, Optional ByVal cancellationToken As Threading.CancellationToken = Nothing) As Task Implements IJobListener.JobToBeExecuted
        Return Task.CompletedTask
    End Function

    Public Function JobWasExecuted(ByVal context As IJobExecutionContext, ByVal jobException As JobExecutionException, Optional ByVal cancellationToken As Threading.CancellationToken = Nothing) As Task Implements IJobListener.JobWasExecuted
        ' Without a session the result is dropped, but the sync job has already moved its files
        ' out of the offline folder, so that run's data is not applied.
        If AppGlobals.UserSession IsNot Nothing Then
            ' para recuperar los datos deserealizados del job 
            Dim ds As DataSet = Job_Helper.getDataSet(context.Result)
            If ds IsNot Nothing Then
                AppGlobals.UserSession.Configuracion.Actualizar(ds)
                ActualizarListaConfig(AppGlobals.UserSession.Configuracion.Lista)
                AppGlobals.UserSession.Log.Agregar("Configuración actualizada")
            End If

        End If
        Return Task.CompletedTask
    End Function

    Private Sub ActualizarListaConfig(ByVal lista As Object)
    End Sub
End Class
End Namespace
