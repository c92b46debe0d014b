Imports Quartz

Namespace Singletons
''' <summary>
''' Reconciliation sync settings: off by default, a 60-second interval and an empty error log.
''' </summary>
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
    ''' Quartz never runs two instances of this job under the same job key at once, so consecutive
    ''' triggers wait for the current run to finish.
    ''' </summary>
    <DisallowConcurrentExecution()>
    Private NotInheritable Class ScheduledSyncJob
        Implements IJob

        ''' <summary>
        ''' Computed when the job object is built, using the request date current at that moment.
        ''' Quartz by default creates a fresh job object per execution.
        ''' </summary>
        Property CarpetaOffline() As String = cFecha.GetValorFecha(GetCarpetas.Conciliacion_Carpeta_Offline, SistemaWin.FechaSolicitud)
        Property CarpetaOfflineErrores() As String = cFecha.GetValorFecha(GetCarpetas.Conciliacion_Carpeta_Offline_Errores, SistemaWin.FechaSolicitud)
        Property CarpetaOfflineSincronizada() As String = cFecha.GetValorFecha(GetCarpetas.Conciliacion_Carpeta_Offline_Sincronizada, SistemaWin.FechaSolicitud)

        Property MoveOnError As Boolean = 0
        Property Errores As String = ""

        Property Log() As New Logger("")

        Sub Execute(ByVal context As IJobExecutionContext) _
                    Implements IJob.Execute
            LogSucces(context, sendListener(context))
        End Sub


    End Class


End Class
End Namespace
