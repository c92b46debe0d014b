' Holds the state of a serial scale reader, which covers the last weight, connection flag, read
' mode, initialisation string, raw-data option, a target text box and a logger. It also declares
' events for readings, for debug messages, and two events with no parameters.
Namespace Singletons
Public NotInheritable Class ScaleReader

    Public Delegate Sub ScaleValueHandler(Valor As Double, RawData As String, Unidad As String)
    Public Delegate Sub ConnectedHandler()
    Public Delegate Sub DisconnectedHandler()
    Public Delegate Sub ErrorHandler(msg As String)

    ''' <summary>
    ''' Handlers receive the numeric value, the raw text and the unit.
    ''' </summary>
    Public Event CambioValorBascula As ScaleValueHandler

    ''' <summary>
    ''' Raised with no arguments, as ConnectedHandler takes none.
    ''' </summary>
    Public Event NuevoValorAutomatico As ConnectedHandler

    Public Event NuevoValorManual As DisconnectedHandler

    Public Event Debug As ErrorHandler

    Public Property ValorBascula As Double = 0

    Public Property TextboxData As TextBox

    Private Dispositivo As SerialDevice

    Public Property IsConnected As Boolean = False

    Public Property RecibirRawData As Boolean = False

    Public Property TipoRead As SerialDevice.ReadMode = SerialDevice.ReadMode.ReadModeThree

    Public Property StringInicializacion As String = ""

    Private Bitacora As New Logger("")

End Class
End Namespace
