Namespace Singletons
Public NotInheritable Class EmptyState

End Class

#Region "Request de Solicitudes de Datos"
#Region "Solicitud de Grupos de Bovinos"
''' <summary>
''' Los parametros que se requieren para obtener la coleccion de GruposBovinos
''' </summary>
''' <remarks></remarks>
Public NotInheritable Class DateRangeStats
    Public Property NumSuc As Integer
    Public Property Fecha1 As Date
    Public Property Fecha2 As Date

    Public Sub New()
        ' Defaults to all branches, with both dates set to the current date and time rather than
        ' midnight.
        NumSuc = enumSucursalesMatriz.TODAS
        Fecha1 = Now
        Fecha2 = Now
    End Sub
End Class
#End Region

#End Region

End Namespace
