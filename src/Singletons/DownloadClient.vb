Namespace Singletons
''' <summary>
''' The downloader that a FileDownloader holds and a DownloadProgressForm follows; the flag tells
''' whether it downloads in the background.
''' </summary>
Public NotInheritable Class DownloadClient
    Public Property UseAsync As Boolean

    Public Sub New(useAsync As Boolean)
        Me.UseAsync = useAsync
    End Sub
End Class
End Namespace
