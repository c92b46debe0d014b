Namespace Singletons
''' <summary>
''' Contiene el resultado de la consulta de los grupos de bovinos Cargados a Memoria
''' </summary>
''' <remarks></remarks>
Public NotInheritable Class FarmGroupTableHolder

    ''' <summary>
    ''' Construction fails on Nothing, so a new holder always starts with a table, though the public
    ''' setter can still replace it.
    ''' </summary>
    Public Sub New(GruposTbl As DataTable)
        If GruposTbl Is Nothing Then Throw New Exception("parámetro nulo")
        FARM_GruposTbl = GruposTbl
    End Sub
    Public Property FARM_GruposTbl As DataTable

End Class

End Namespace
