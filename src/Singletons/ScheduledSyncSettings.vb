' Runs a repeating Quartz job over the folders configured under the GetCarpetas Conciliacion
' entries. When IsActivo is set, Iniciar registers ScheduledSyncJob with the shared
' SchedulerHost.Scheduler and ties a SyncJobListener to its key. Each run merges the XML files it
' finds into one DataSet, moves each file out, leaves the DataSet in context.Result for the
' listener and logs a summary. Quartz builds a new job object per run, so Errores and the folder
' paths are recomputed each time.
Imports Quartz

Namespace Singletons
Public NotInheritable Class ScheduledSyncSettings
    Private _IsActivo As Boolean = 0
    Private _SincronizarCadaSegunos As Integer = 60
    Private _ErroresLog As String = ""
    Sub New()

    End Sub

    Property IsActivo As Boolean
        Get
            Return _IsActivo
        End Get
        Set(value As Boolean)
            _IsActivo = value
        End Set
    End Property

    Property SincronizarCadaSegunos As Integer
        Get
            Return _SincronizarCadaSegunos
        End Get
        Set(value As Integer)
            _SincronizarCadaSegunos = value
        End Set
    End Property

    Property ErroresLog As String
        Get
            Return _ErroresLog
        End Get
        Set(value As String)
            _ErroresLog = value
        End Set
    End Property

    ''' <summary>
    ''' While active, the sync job runs on the shared scheduler every SincronizarCadaSegunos
    ''' seconds, once at a time, and SyncJobListener hears each run.
    ''' </summary>
    Public Sub Iniciar()
        If Not IsActivo Then Return
        Dim job As IJobDetail = JobBuilder.Create(Of ScheduledSyncJob)().WithIdentity("ScheduledSyncJob").Build()
        ' This guard makes Iniciar callable more than once. Once the job exists, later calls
        ' neither duplicate it nor apply a new SincronizarCadaSegunos, because the trigger is
        ' built only on the first pass.
        If SchedulerHost.Scheduler.CheckExists(job.Key).Result Then Return
        Dim trigger As ITrigger = TriggerBuilder.Create().StartNow().WithSimpleSchedule(Function(x) x.WithIntervalInSeconds(SincronizarCadaSegunos).RepeatForever()).Build()
        SchedulerHost.Scheduler.ListenerManager.AddJobListener(New SyncJobListener(), Impl.Matchers.KeyMatcher(Of JobKey).KeyEquals(job.Key))
        SchedulerHost.Scheduler.ScheduleJob(job, trigger).Wait()
        SchedulerHost.Scheduler.Start().Wait()
    End Sub
    ''' <summary>
    ''' Because runs never overlap, two runs cannot race to move the same file.
    ''' </summary>
    <DisallowConcurrentExecution()>
    Private NotInheritable Class ScheduledSyncJob
        Implements IJob

        Property CarpetaOffline() As String = cFecha.GetValorFecha(GetCarpetas.Conciliacion_Carpeta_Offline, SistemaWin.FechaSolicitud)
        Property CarpetaOfflineErrores() As String = cFecha.GetValorFecha(GetCarpetas.Conciliacion_Carpeta_Offline_Errores, SistemaWin.FechaSolicitud)
        Property CarpetaOfflineSincronizada() As String = cFecha.GetValorFecha(GetCarpetas.Conciliacion_Carpeta_Offline_Sincronizada, SistemaWin.FechaSolicitud)

        Property MoveOnError As Boolean = 0
        Property Errores As String = ""

        Property Log() As New Logger("")

        Function Execute(ByVal context As IJobExecutionContext) As Task _
                    Implements IJob.Execute
            LogSucces(context, sendListener(context))
            Return Task.CompletedTask
        End Function

        ''' <summary>
        ''' Reads each file waiting in the offline folder into one DataSet and moves it to the
        ''' synchronized folder. A file that can't be read is named in Errores and, with MoveOnError,
        ''' moved to the error folder. The DataSet is the run's result, which the listeners take.
        ''' </summary>
        Private Function sendListener(ByVal context As IJobExecutionContext) As DataSet
            Dim ds As New DataSet
            If IO.Directory.Exists(CarpetaOffline) Then
                For Each archivo As String In IO.Directory.GetFiles(CarpetaOffline)
                    Dim destino As String = CarpetaOfflineSincronizada
                    Try
                        ds.ReadXml(archivo)
                    Catch ex As Exception
                        Errores &= archivo & ": " & ex.Message & vbCrLf
                        ' By default MoveOnError is False, so a file that fails to load is skipped
                        ' and stays where it is. It is retried, and reported again, on each later
                        ' run.
                        If Not MoveOnError Then Continue For
                        destino = CarpetaOfflineErrores
                    End Try
                    IO.Directory.CreateDirectory(destino)
                    ' If a file of the same name already sits in the destination, File.Move throws
                    ' and the exception leaves the loop. The run then stops with the rest of the
                    ' files unmoved.
                    IO.File.Move(archivo, IO.Path.Combine(destino, IO.Path.GetFileName(archivo)))
                Next
            End If
            context.Result = ds
            Return ds
        End Function

        Private Sub LogSucces(ByVal context As IJobExecutionContext, ByVal ds As DataSet)
            ' For example, two files with tables A and B log "2", while two files that both hold
            ' table A merge into one table and log "1".
            Log.WriteToLog(context.JobDetail.Key.Name, CStr(ds.Tables.Count), Errores, "")
        End Sub


    End Class


End Class
End Namespace
