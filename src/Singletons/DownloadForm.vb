Imports System.Net

Namespace Singletons
Public NotInheritable Class DownloadForm
    Sub New()
        InitializeComponent()
        ' The handlers are attached in code rather than with Handles clauses, so each is added
        ' once per instance.
        AddHandler Me.FormClosing, AddressOf DownloadForm_FormClosing
        AddHandler Me.Load, AddressOf DownloadForm_Load
        AddHandler btnCancel.Click, AddressOf btnCancel_Click
    End Sub

    Public Property ShowWarnings As Boolean
    Public Property _UseAsync As Boolean
    Public Property Completed As Boolean
    Public Property ShowFullURL As Boolean
    Public Property Descargado As Boolean
    Public Property CloseWhenFinished As Boolean
    Public Property CloseWhenFinishedAll As Boolean
    Public Property AutoShow As Boolean
    ''' <summary>
    ''' Starts as an empty list, so callers can add entries without creating one.
    ''' </summary>
    Public Property ListadoArchivos As New List(Of FileEntry)
    Public Property Reemplazar As ReplaceMode
    Public Property Cancelar As Boolean
    Public Property DescargaSoloSiNoExiste As Boolean
    Public Property GeneraBackup As Boolean
    Private _currentFile As String
    Private _remoteUrl As String = "", _localPath As String = ""
    Private _client As WebClient
    Public Event FileDownStarting As FileNameHandler
    Public Event FileDownFinished As CompletedHandler

    Public NotInheritable Class FileEntry
        Sub New(remoteFile As String, localFile As String)
            ArchivoRemoto = remoteFile
            ArchivoLocal = localFile
        End Sub

        ''' <summary>
        ''' The constructor overwrites these defaults, so passing Nothing leaves Nothing here.
        ''' </summary>
        Public Property ArchivoRemoto As String = ""
        Public Property ArchivoLocal As String = ""
    End Class

    Public Delegate Sub FileNameHandler(Archivo As String)
    Public Delegate Sub CompletedHandler()

    ''' <summary>
    ''' Ask is 0, so a new form's Reemplazar defaults to Ask until set.
    ''' </summary>
    Public Enum ReplaceMode As Integer
        Ask = 0
        Overwrite = 1
        Skip = 2
        Rename = 3
    End Enum
End Class
End Namespace
