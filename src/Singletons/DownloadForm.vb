' Downloads a list of remote files to local paths one by one as the form loads, moving a progress
' bar and raising a start and a finish event around each attempt. Callers fill ListadoArchivos and
' set the option flags before the form loads. Cancelar is checked before each entry, and Completed
' and Descargado report the outcome.
Imports System.Net

Namespace Singletons
Public NotInheritable Class DownloadForm
    Sub New()
        InitializeComponent()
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

    ''' <summary>
    ''' Downloads the files of ListadoArchivos in turn, telling the listeners when each starts and
    ''' ends; a file that fails is skipped, and named when ShowWarnings is set.
    ''' </summary>
    Private Sub DownloadForm_Load(sender As Object, e As EventArgs)
        ' One WebClient serves every entry; DownloadFile blocks, so the whole loop runs inside the
        ' Load handler.
        _client = New WebClient()
        ' Maximum is at least 1, so an empty list leaves the bar at 0 of 1; with three entries it
        ' counts to 3 of 3.
        ProgressBar1.Maximum = Math.Max(ListadoArchivos.Count, 1)
        For Each archivo As FileEntry In ListadoArchivos
            If Cancelar Then Exit For
            _remoteUrl = archivo.ArchivoRemoto
            _localPath = archivo.ArchivoLocal
            ' With DescargaSoloSiNoExiste set, an entry whose local file already exists raises no
            ' events, but the bar still advances.
            If Not (DescargaSoloSiNoExiste AndAlso IO.File.Exists(_localPath)) Then
                _currentFile = IO.Path.GetFileName(_localPath)
                Label2.Text = If(ShowFullURL, _remoteUrl, _currentFile)
                RaiseEvent FileDownStarting(_currentFile)
                Try
                    _client.DownloadFile(_remoteUrl, _localPath)
                    Descargado = True
                Catch ex As Exception
                    If ShowWarnings Then DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message)
                End Try
                RaiseEvent FileDownFinished()
            End If
            ProgressBar1.Value += 1
        Next
        ' True only when the loop reached the end without Cancelar being set.
        Completed = Not Cancelar
    End Sub

    ''' <summary>
    ''' Any close, including one made by code, sets the flag the loop checks.
    ''' </summary>
    Private Sub DownloadForm_FormClosing(sender As Object, e As FormClosingEventArgs)
        Cancelar = True
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs)
        Cancelar = True
        Close()
    End Sub

    ''' <summary>
    ''' Pairs a source URL with the local path it is saved to.
    ''' </summary>
    Public NotInheritable Class FileEntry
        Sub New(remoteFile As String, localFile As String)
            ArchivoRemoto = remoteFile
            ArchivoLocal = localFile
        End Sub

        Public Property ArchivoRemoto As String = ""
        Public Property ArchivoLocal As String = ""
    End Class

    Public Delegate Sub FileNameHandler(Archivo As String)
    Public Delegate Sub CompletedHandler()

    Public Enum ReplaceMode As Integer
        Ask = 0
        Overwrite = 1
        Skip = 2
        Rename = 3
    End Enum
End Class
End Namespace
