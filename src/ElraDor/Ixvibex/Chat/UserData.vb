' Holds one chat user's identity, presence and contact fields as a plain property bag. The
' constructor gives the first group of properties defined starting values, so callers can read
' those strings without null checks. UserID through Celular are not set there and start as
' Nothing.
Namespace ElraDor.Ixvibex.Chat
Public Class UserData

    Public Sub New()
        IDUser = ""
        DisplayName = ""
        Visible = False
        NumSuc = ""
        Area = ""
        LastSeen = DateTime.MinValue
        VersionSoftware = ""
        email = ""
        ' Status starts at 1 rather than the Integer default of 0, and LastSeen starts at
        ' DateTime.MinValue, the earliest value a DateTime can hold.
        Status = 1
        StatusMsg = ""
    End Sub

    Public Property IDUser As String
    Public Property DisplayName As String
    Public Property Visible As Boolean
    Public Property NumSuc As String
    Public Property Area As String
    Public Property LastSeen As DateTime
    Public Property VersionSoftware As String
    Public Property email As String
    Public Property Status As Integer
    Public Property StatusMsg As String
    ' The user's fields as the chat client stores them in Reportes.Usuarios.
    Public Property UserID As String
    Public Property Username As String
    Public Property Nombres As String
    Public Property Prefijo As String
    Public Property Numero As String
    Public Property Celular As String

End Class
End Namespace
