Imports System.Xml
Imports System.IO
Namespace Singletons
Partial Public Class ConfigLoader
#Region "Variables"
    Friend _primaryPath As String = Application.StartupPath & "\data\configuracion.xml"
    Friend _backupPath As String = Application.StartupPath & "\data\configuracion.bck"
    Private _primaryDocument As New XmlDocument
    Private _backupDocument As New XmlDocument
#End Region

#Region "Builder"
    Public Sub New()
        If Not File.Exists(_primaryPath) Then
            CreateMissingFile(_primaryPath)
        End If
        If File.Exists(_backupPath) Then
            Dim LastDate = New FileInfo(_backupPath)
            ' DateDiff by day compares calendar dates, so a backup written at 23:59 yesterday
            ' already counts as one day old.
            If DateDiff(DateInterval.Day, LastDate.LastWriteTime, Today) > 0 Then
                Dim Mensaje As String = SendNotification(Application.StartupPath & "\IMG\EmailConfiguration.png", "ERROR DE CONFIGURACION", Application.StartupPath, GetComputerName(), GetUserName(), SharedProgress.ProgressIndicator)
            End If
        Else
            Dim Mensaje As String = SendNotification(Application.StartupPath & "\IMG\EmailConfiguration.png", "ERROR DE CONFIGURACION", Application.StartupPath, GetComputerName(), GetUserName(), SharedProgress.ProgressIndicator)
        End If
        ' The backup is created only after the check, so a missing backup is reported before it is
        ' replaced.
        If Not File.Exists(_backupPath) Then
            CreateMissingFile(_backupPath)
        End If

        Try
            _primaryDocument.Load(_primaryPath)
            _backupDocument.Load(_backupPath)
        Catch ex As Exception
            ' If the primary file fails to load but the backup loads, the primary is restored from
            ' the backup.
            Try
                _backupDocument.Load(_backupPath)
                File.Copy(_backupPath, _primaryPath, True)
                _primaryDocument.Load(_primaryPath)
                Return
            Catch
            End Try
            ' Otherwise both are deleted and the process ends; the next start recreates them.
            If File.Exists(_primaryPath) Then
                Kill(_primaryPath)
            End If
            If File.Exists(_backupPath) Then
                Kill(_backupPath)
            End If
            End
        End Try

    End Sub
#End Region

#Region "Lectura"
    ''' <summary>
    ''' The text of a key in a section of the configuration document, or an empty string where
    ''' either is missing.
    ''' </summary>
    Public Function GetValue(ByVal seccion As String, ByVal clave As String) As String
        Dim Seccion_ As XmlElement = _primaryDocument.DocumentElement(seccion)
        If Seccion_ Is Nothing OrElse Seccion_(clave) Is Nothing Then Return ""
        Return Seccion_(clave).InnerText
    End Function
#End Region

#Region "Helpers"
    ''' <summary>
    ''' Writes an empty configuration document at the path, creating its folder.
    ''' </summary>
    Private Sub CreateMissingFile(ByVal path As String)
        Directory.CreateDirectory(System.IO.Path.GetDirectoryName(path))
        Dim Documento As New XmlDocument
        Documento.AppendChild(Documento.CreateXmlDeclaration("1.0", "utf-8", Nothing))
        Documento.AppendChild(Documento.CreateElement("configuracion"))
        Documento.Save(path)
    End Sub

    Private Function GetComputerName() As String
        Return Environment.MachineName
    End Function

    Private Function GetUserName() As String
        Return Environment.UserName
    End Function

    ''' <summary>
    ''' The notice of a configuration error: its image, subject, folder, computer and user. No mail
    ''' server is part of the program's files, so the notice is the message returned.
    ''' </summary>
    Private Function SendNotification(ByVal imagen As String, ByVal asunto As String, ByVal carpeta As String, ByVal equipo As String, ByVal usuario As String, ByVal progreso As Object) As String
        Return String.Format("{0}: {1} ({2}, {3})", asunto, carpeta, equipo, usuario)
    End Function
#End Region
End Class
End Namespace
