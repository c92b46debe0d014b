' Sets up a background synchronization schedule. The shared constructor runs once per type, before
' any instance exists, and builds two store paths from the startup folder, resource strings and
' the configured database name. Each instance constructor passes resource constants to settings
' helpers and then calls Initialize. When the manager is active, Initialize gives SyncJob to a
' Quartz scheduler so that RunSync repeats at a fixed interval in minutes.
Imports DevExpress.XtraEditors
Imports Quartz
Imports Quartz.Impl

Namespace Singletons
Public NotInheritable Class EmptyContainer
End Class
Friend NotInheritable Class HiddenEmptyType
End Class
Partial Public NotInheritable Class SyncManager
    ''' <summary>
    ''' With this attribute, Quartz waits for a running execution of this job to finish before it
    ''' starts the next one, so sync runs never overlap.
    ''' </summary>
    <DisallowConcurrentExecution()>
    Private NotInheritable Class SyncJob
        Implements IJob
        Public Function Execute(context As IJobExecutionContext) As Task Implements IJob.Execute
            Call RunSync()
            ' RunSync completes synchronously inside Execute, so an already completed task is
            ' returned.
            Return Task.CompletedTask
        End Function
    End Class
    Public Enum SyncModel As Integer
        Estandar = 1
        Otro = 99
    End Enum
    Shared Sub New()
        SyncManagerSetup.SetStorePath(TextJoin.Concat(TextJoin.Concat(StartupFolder.GetPath(), SecondaryResource.GetString2(385497)), AppConfig.GetDatabaseName()))
        SyncManagerSetup.SetStorePathSincronizado(TextJoin.Concat(TextJoin.Concat(StartupFolder.GetPath(), SecondaryResource.GetString2(385558)), AppConfig.GetDatabaseName()))
        SetupHelper.Apply(SecondaryResource.GetString2(385647))
    End Sub
    Public Sub New()
        ' A nonzero constant becomes True and zero becomes False.
        ScreenSettings.SetIsActivo(Me, PrimaryResource.GetConstant(156812) <> 0)
        ' CType does not check enum membership, so a constant other than 1 or 99 still becomes a
        ' SyncModel value.
        ScreenSettings.SetModelo(Me, CType(PrimaryResource.GetConstant(156816), SyncModel))
        ValueHelper.Apply(Me, PrimaryResource.GetConstant(156820))
        FlagHelper.Apply(Me, PrimaryResource.GetConstant(156824) <> 0)
        ' This call must stay last, because Initialize reads IsActivo and SincronizarCadaMin.
        Initialize()
    End Sub
    Public Overloads Shared Property StorePath As Object
        Get
            Return _StorePath
        End Get
        Set
            _StorePath = Value
        End Set
    End Property
    Public Overloads Shared Property StorePathSincronizado As Object
        Get
            Return _Store_Path_Sincronizado
        End Get
        Set
            _Store_Path_Sincronizado = Value
        End Set
    End Property
    Public Overloads Shared Property TableName As String
        Get
            Return _TableName
        End Get
        Set
            _TableName = Value
        End Set
    End Property
    Public Overloads Property IsActivo As Boolean
        Get
            Return _IsActivo
        End Get
        Set
            _IsActivo = Value
        End Set
    End Property
    Public Overloads Property Modelo As SyncModel
        Get
            Return _Modelo
        End Get
        Set
            _Modelo = Value
        End Set
    End Property
    Public Overloads Property SincronizarCadaMin As Integer
        Get
            Return _SincronizarCadaMin
        End Get
        Set
            _SincronizarCadaMin = Value
        End Set
    End Property
    Public Overloads Property BorrarLogsDispositivo As Boolean
        Get
            Return _BorrarLogsDispositivo
        End Get
        Set
            _BorrarLogsDispositivo = Value
        End Set
    End Property
    Private Shared _StorePath, _Store_Path_Sincronizado As Object
    Private Shared _TableName As String
    Private _IsActivo, _BorrarLogsDispositivo As Boolean
    Private _Modelo As SyncModel
    Private _SincronizarCadaMin As Integer

    ' An active manager runs SyncJob every SincronizarCadaMin minutes.
    Private Sub Initialize()
        If Not IsActivo Then Return
        ' Result and Wait block the calling thread until Quartz's asynchronous calls finish.
        Dim scheduler = New StdSchedulerFactory().GetScheduler().Result
        Dim job = JobBuilder.Create(Of SyncJob)().Build()
        ' StartNow fires the first run at once. With SincronizarCadaMin = 5, later runs follow at
        ' 5, 10 and 15 minutes and continue without end.
        Dim trigger = TriggerBuilder.Create().StartNow().WithSimpleSchedule(Sub(x) x.WithIntervalInMinutes(SincronizarCadaMin).RepeatForever()).Build()
        ' The job is scheduled before Start, so the scheduler begins with the job already queued.
        scheduler.ScheduleJob(job, trigger).Wait()
        scheduler.Start().Wait()
    End Sub

    Private Shared Sub RunSync()
    End Sub
End Class
Public NotInheritable Class EmptyHolder
End Class
End Namespace
