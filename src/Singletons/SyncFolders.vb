Namespace Singletons
''' <summary>
''' The folders of the offline sync jobs: what waits to be synchronized, what was, and what failed.
''' A folder may name the request date as {0}, e.g. Offline\{0:yyyyMM}.
''' </summary>
Public NotInheritable Class GetCarpetas
    Public Shared Property Concar_Carpeta_Offline As String = IO.Path.Combine(Application.StartupPath, "Offline", "Concar")
    Public Shared Property Concar_Carpeta_Offline_Errores As String = IO.Path.Combine(Concar_Carpeta_Offline, "Errores")
    Public Shared Property Concar_Carpeta_Offline_Sincronizada As String = IO.Path.Combine(Concar_Carpeta_Offline, "Sincronizada")
    Public Shared Property Conciliacion_Carpeta_Offline As String = IO.Path.Combine(Application.StartupPath, "Offline", "Conciliacion")
    Public Shared Property Conciliacion_Carpeta_Offline_Errores As String = IO.Path.Combine(Conciliacion_Carpeta_Offline, "Errores")
    Public Shared Property Conciliacion_Carpeta_Offline_Sincronizada As String = IO.Path.Combine(Conciliacion_Carpeta_Offline, "Sincronizada")
End Class

Public NotInheritable Class cFecha
    ''' <summary>
    ''' The folder with the date put in where it names one.
    ''' </summary>
    Public Shared Function GetValorFecha(ByVal carpeta As String, ByVal fecha As Date) As String
        Return String.Format(carpeta, fecha)
    End Function
End Class

Public NotInheritable Class SistemaWin
    ''' <summary>
    ''' The date a request is made on: today.
    ''' </summary>
    Public Shared ReadOnly Property FechaSolicitud As Date
        Get
            Return Date.Today
        End Get
    End Property
End Class
End Namespace
