' Form that carries a DownloadClient and a cancel-permission flag.
Namespace Singletons
Public NotInheritable Class DownloadProgressForm
    Property FileDownloader As DownloadClient
    Property AllowCancel As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
