Imports System.Net
Imports System.Net.NetworkInformation
Namespace Singletons
''' <summary>
''' Helpers of the chat client (ElraDor.ChatClientCLS): its debug trace, this machine's identity for
''' the hub's key, the time stamp of a message and the data set that holds the messages.
''' </summary>
Module ChatGlobals

    ''' <summary>
    ''' Writes a step of the chat client to the debug trace.
    ''' </summary>
    Public Sub DP(Texto As String)
        Debug.WriteLine(Texto)
    End Sub

    ''' <summary>
    ''' Writes a caught exception to the debug trace.
    ''' </summary>
    Public Sub DPCatchEXC(ex As Exception)
        Debug.WriteLine(ex.ToString())
    End Sub

    ''' <summary>
    ''' Flushes the debug trace.
    ''' </summary>
    Public Sub DPit()
        Debug.Flush()
    End Sub

    ''' <summary>
    ''' The first IPv4 address of this machine, or an empty string.
    ''' </summary>
    Public Function GetIpAddress() As String
        Dim Direccion = Dns.GetHostAddresses(Dns.GetHostName()).FirstOrDefault(Function(d) d.AddressFamily = Sockets.AddressFamily.InterNetwork)
        Return If(Direccion Is Nothing, "", Direccion.ToString())
    End Function

    Public Function B64Encrypt(Texto As String) As String
        Return Convert.ToBase64String(Text.Encoding.UTF8.GetBytes(Texto))
    End Function

    ''' <summary>
    ''' The prefix of the hub's key. The key's format belongs to the chat server, which is not part of
    ''' the program's files: the text goes unchanged.
    ''' </summary>
    Public Function P(Texto As String) As String
        Return Texto
    End Function

    ''' <summary>
    ''' The hub's key as sent in its header; like P, the text goes unchanged.
    ''' </summary>
    Public Function H(Texto As String) As String
        Return Texto
    End Function

    ''' <summary>
    ''' The time stamp of a message as it is stored (the Fecha text of Reportes.Mensajes).
    ''' </summary>
    Public Function TICK() As String
        Return Date.Now.ToString("yyyy-MM-dd HH:mm:ss")
    End Function

End Module

Module Modules
    ''' <summary>
    ''' The physical address of the first network interface that is up, or an empty string.
    ''' </summary>
    Public Function GetMACAddress() As String
        Dim Interfaz = NetworkInterface.GetAllNetworkInterfaces().FirstOrDefault(Function(i) i.OperationalStatus = OperationalStatus.Up AndAlso i.NetworkInterfaceType <> NetworkInterfaceType.Loopback)
        Return If(Interfaz Is Nothing, "", Interfaz.GetPhysicalAddress().ToString())
    End Function
End Module

''' <summary>
''' The program's name and version as the chat hub receives them.
''' </summary>
Public NotInheritable Class Applications
    Public NotInheritable Class My
        Public Shared ReadOnly Property ApplicationCodeName As String
            Get
                Return Application.ProductName
            End Get
        End Property

        Public Shared ReadOnly Property ApplicationVersion As String
            Get
                Return Application.ProductVersion
            End Get
        End Property
    End Class
End Class

''' <summary>
''' The one data set that holds the chat's messages and users for the whole program.
''' </summary>
Friend NotInheritable Class ReportesBlock
    Private Shared ReadOnly Instance As New ElraDor.Reportes

    Friend Shared Function GetInstance() As ElraDor.Reportes
        Return Instance
    End Function
End Class
End Namespace
