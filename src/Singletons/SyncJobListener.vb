Imports Quartz

Namespace Singletons
Friend NotInheritable Class SyncJobListener
    Implements IJobListener


    ''' <summary>
    ''' Quartz tells listeners apart by this name, so it must not clash with another registered
    ''' listener.
    ''' </summary>
    Public ReadOnly Property Name() As String Implements IJobListener.Name
        Get
            Return "SyncJobListener"
        End Get
    End Property

    Public Sub JobExecutionVetoed(ByVal context As IJobExecutionContext) Implements IJobListener.JobExecutionVetoed

    End Sub

    Public Sub JobToBeExecuted(ByVal context As IJobExecutionContext) Implements IJobListener.JobToBeExecuted

    End Sub

    ''' <summary>
    ''' Runs after each job it is registered for, even when jobException is set. It does nothing
    ''' without a user session or when the result yields no DataSet.
    ''' </summary>
    Public Sub JobWasExecuted(ByVal context As IJobExecutionContext, ByVal jobException As JobExecutionException) Implements IJobListener.JobWasExecuted
        If AppGlobals.UserSession IsNot Nothing Then
            ' para recuperar los datos deserealizados del job 
            Dim ds As DataSet = Job_Helper.getDataSet(context.Result)
            If ds IsNot Nothing Then
                ' The configuration is refreshed from the DataSet first, so the list passed on the
                ' next line already holds the new values.
                AppGlobals.UserSession.Configuracion.Actualizar(ds)
                ActualizarListaConfig(AppGlobals.UserSession.Configuracion.Lista)
                AppGlobals.UserSession.Log.Agregar("Configuración actualizada")
            End If

        End If

    End Sub
End Class
End Namespace
