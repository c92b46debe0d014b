' Bundles a DownloadClient with remote and local path strings and a ShowDialog flag. Both boolean
' settings are read from PrimaryResource.GetConstant when an instance is created.
#Region "Descargar"
Namespace Singletons
Public NotInheritable Class FileDownloader

#Region "DataMember"
    Public Property Descargar As DownloadClient
    Public Property RutaRemota As String = ""
    Public Property RutaLocal As String = ""
    Public Property ShowDialog As Boolean = PrimaryResource.GetConstant(177784) <> 0
#End Region

    Public Sub New()
        Descargar = New DownloadClient(PrimaryResource.GetConstant(177788) <> 0)
    End Sub

End Class
End Namespace
#End Region
