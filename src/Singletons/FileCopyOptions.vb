' Carries one file copy's settings: source, destination name and folder, an integer kind, and
' warning and maximum size limits.
Namespace Singletons
Public Class FileCopyOptions
    Public Property ArchivoOriginal As String = ""
    Public Property ArchivoNameDestino As String = ""
    Public Property CarpetaNameDestino As String = ""
    Public Property Tipo As Integer = 0
    Public Property FileSizeWarning As Long = 3650000
    Public Property FileSizeMax As Long = 85000000
End Class
End Namespace
