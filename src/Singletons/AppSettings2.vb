Namespace Singletons
Public Module AppSettings2

    '************************************************************PROPIEDADES

#Region "PROPIEDADES"

    ''' <summary>
    ''' Tiempo que transcurre antes de que se ejecute la busqueda de un producto al teclear en el textbox de busqueda
    ''' </summary>
    Public Property TiempoBusquedaTextbox As Integer

    Public Property CarpetaTrabajo As String

    Public Property CarpetaLayouts As String

    Public Property CarpetaReportes As String

    Public Property CarpetaLayoutsPivot As String


#End Region


    ''' <summary>
    ''' Runs once, on first use of any module member, so these defaults are in place before any
    ''' caller reads them.
    ''' </summary>
    Sub New()
        TiempoBusquedaTextbox = 500
        CarpetaTrabajo = Application.UserAppDataPath
        ' Layout, report and pivot folders sit beside the executable, and their folder names come
        ' from resources.
        CarpetaLayouts = IO.Path.Combine(Application.StartupPath, My.Resources.Carpeta_Layouts)
        CarpetaReportes = IO.Path.Combine(Application.StartupPath, My.Resources.Carpeta_Reportes)
        CarpetaLayoutsPivot = IO.Path.Combine(Application.StartupPath, My.Resources.Carpeta_Plantillas_Pivot)
    End Sub


End Module
End Namespace
