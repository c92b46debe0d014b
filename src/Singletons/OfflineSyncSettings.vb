Imports Quartz

Namespace Singletons
''' <summary>
''' Offline sync settings: off by default, a 60-second interval and an empty error log.
''' </summary>
Public NotInheritable Class OfflineSyncSettings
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
    ''' Quartz never runs two instances of this job under the same job key at once. A long sync
    ''' delays the next trigger instead of overlapping it.
    ''' </summary>
    <DisallowConcurrentExecution()>
    Private NotInheritable Class OfflineSyncJob
        Implements IJob

        ''' <summary>
        ''' These paths are computed when the job object is built, from the request date at that
        ''' moment. By default Quartz builds a new job object for each run.
        ''' </summary>
        Property CarpetaOffline() As String = cFecha.GetValorFecha(GetCarpetas.Concar_Carpeta_Offline, SistemaWin.FechaSolicitud)
        Property CarpetaOfflineErrores() As String = cFecha.GetValorFecha(GetCarpetas.Concar_Carpeta_Offline_Errores, SistemaWin.FechaSolicitud)
        Property CarpetaOfflineSincronizada() As String = cFecha.GetValorFecha(GetCarpetas.Concar_Carpeta_Offline_Sincronizada, SistemaWin.FechaSolicitud)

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
