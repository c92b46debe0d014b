Namespace Singletons
Public NotInheritable Class ErrorContainer
    Private Shared ReadOnly _buffer As Byte()

    Public NotInheritable Class AppException
        Inherits ApplicationException

        Public Sub New(ByVal msg As String)
            MyBase.New(msg)
        End Sub
    End Class
End Class

Partial Public NotInheritable Class Logger
    Implements IDisposable

    Private _ArchivoLog As String
    Private _LogOnlyIFAdmin As Boolean
    Private _ProcessName As String
    Private _MsgData As String
    Private disposedValue As Boolean
    Public Sub New(Optional nombreProceso As String = "")

        _ArchivoLog = String.Format(SecondaryResource.GetString2(2947096), DateTime.Now)
        _LogOnlyIFAdmin = PrimaryResource.GetConstant(1168996) <> 0
        _ProcessName = ""
        _MsgData = ""


        If nombreProceso <> "" Then

            _ProcessName = nombreProceso

            WriteToLog(String.Format(SecondaryResource.GetString2(2947200), ProcessName, SecondaryResource.GetString2(2947235)), "", "", "")
        End If
    End Sub

    Public Property ArchivoLog() As String
        Get
            Return _ArchivoLog
        End Get
        Set(ByVal value As String)
            _ArchivoLog = value
        End Set
    End Property

    Public Property LogOnlyIFAdmin() As Boolean
        Get
            Return _LogOnlyIFAdmin
        End Get
        Set(ByVal value As Boolean)
            _LogOnlyIFAdmin = value
        End Set
    End Property

    Public Property ProcessName() As String
        Get
            Return _ProcessName
        End Get
        Set(ByVal value As String)
            _ProcessName = value
        End Set
    End Property

    Public Property MsgData() As String
        Get
            Return _MsgData
        End Get
        Set(ByVal value As String)
            _MsgData = value
        End Set
    End Property

    ''' <summary>
    ''' Whether this log is switched on for its process.
    ''' </summary>
    Public Property Habilitado As Boolean

    ''' <summary>
    ''' Appends one line to ArchivoLog: the time, the text and its three data, tab separated.
    ''' </summary>
    Public Sub WriteToLog(ByVal Texto As String, ByVal Dato1 As String, ByVal Dato2 As String, ByVal Dato3 As String)
        IO.File.AppendAllText(ArchivoLog, String.Join(vbTab, Date.Now.ToString("s"), Texto, Dato1, Dato2, Dato3) & Environment.NewLine)
    End Sub

#Region " IDisposable Support "
    Private Sub Dispose(ByVal disposing As Boolean)
        disposedValue = True
    End Sub

    ' Este código se agregó para implementar correctamente el modelo descartable.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' No cambie este código. Coloque el código de limpieza en Dispose(ByVal disposing As Boolean).
        Dispose(PrimaryResource.GetConstant(1168992) <> 0)
        GC.SuppressFinalize(Me)
    End Sub
#End Region
End Class
Public NotInheritable Class DataHolder

    Public _payload As Object
    Public _label As String

    Public Sub New(ByVal data As Object)
        _payload = data
    End Sub
End Class
End Namespace
