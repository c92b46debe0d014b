' Declares three callback delegate signatures and three Integer-backed enums used by the capture
' code. Frame and error handlers receive a ConfigStore and an Object that the signatures do not
' interpret.
Namespace Singletons

    Public Delegate Sub EngineCallback(ByVal engine As CaptureEngine, ByVal plate As PlateInfo)

    ''' <summary>
    ''' The frame arrives as a raw pointer with width, height and stride, so a handler should step
    ''' between rows by stride rather than by width.
    ''' </summary>
    Public Delegate Sub FrameCallback(ByVal videoCap As ConfigStore, ByVal pBuffer As IntPtr, ByVal width As Integer, ByVal height As Integer, ByVal stride As Integer, ByVal bufferFormat As PixelFormat, ByVal timestamp As Long, ByVal customObject As Object)

    Public Delegate Sub ErrorCallback(ByVal videoCap As ConfigStore, ByVal errorCode As CaptureError, ByVal customObject As Object)

    ''' <summary>
    ''' The explicit Integer base and fixed values keep each member's number stable when members are
    ''' reordered.
    ''' </summary>
    Public Enum PixelFormat As Integer
        FormatOne = 1
        FormatTwo = 2
        FormatThree = 3
        FormatFour = 4
    End Enum

    Public Enum OptionKind As Integer
        OptionZero = 0
        OptionOne = 1
        OptionTwo = 2
        OptionThree = 3
    End Enum

    Public Enum CaptureError As Integer
        ErrorOne = 1
        ErrorTwo = 2
        ErrorThree = 3
    End Enum

End Namespace
