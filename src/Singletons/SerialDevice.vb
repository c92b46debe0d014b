' Reads from a System.IO.Ports.SerialPort in a loop and reports results through events.
' IniciarLectura sets Finalizar from a resource constant. If the port is open, it awaits LeerDatos
' repeatedly until Finalizar is true and turns any exception into a DebugData event. Each
' LeerDatos pass does one of two things: it returns the raw text read in the way TipoRead selects,
' or it writes a fixed resource string, gathers bytes until marker strings appear, strips unit
' strings and parses a number. Every pass ends with a Task.Delay whose length is a resource
' constant, which paces the loop.
Imports System.ComponentModel
Imports System.IO.Ports

Namespace Singletons

    Public NotInheritable Class SerialDevice

#Region "Propiedades"

        Private _Finalizar As Boolean = PrimaryResource.GetConstant(167928) <> 0
        Public Property Finalizar As Boolean
            Get
                Return _Finalizar
            End Get
            Set(value As Boolean)
                _Finalizar = value
            End Set
        End Property

        Private _Puerto As String = ""
        Public Property Puerto As String
            Get
                Return _Puerto
            End Get
            Set(value As String)
                _Puerto = value
            End Set
        End Property

        Private _Baund As Integer = PrimaryResource.GetConstant(167932)
        Public Property Baund As Integer
            Get
                Return _Baund
            End Get
            Set(value As Integer)
                _Baund = value
            End Set
        End Property

        Private _Bits As Integer = PrimaryResource.GetConstant(167936)
        Public Property Bits As Integer
            Get
                Return _Bits
            End Get
            Set(value As Integer)
                _Bits = value
            End Set
        End Property

        Private _RecibirRawData As Boolean = PrimaryResource.GetConstant(167940) <> 0
        Public Property RecibirRawData As Boolean
            Get
                Return _RecibirRawData
            End Get
            Set(value As Boolean)
                _RecibirRawData = value
            End Set
        End Property

        Private _TipoRead As ReadMode = CType(PrimaryResource.GetConstant(167944), ReadMode)
        Public Property TipoRead As ReadMode
            Get
                Return _TipoRead
            End Get
            Set(value As ReadMode)
                _TipoRead = value
            End Set
        End Property

        Private _StringInicializacion As String = SecondaryResource.GetString2(410254)
        Public Property StringInicializacion As String
            Get
                Return _StringInicializacion
            End Get
            Set(value As String)
                _StringInicializacion = value
            End Set
        End Property

        ''' <summary>
        ''' Reached only through the private _serialPort property. Both reading methods call IsOpen
        ''' on it, so it must hold a port before IniciarLectura runs.
        ''' </summary>
        Private m_serialPort As SerialPort
        Private Property _serialPort As SerialPort
            Get
                Return m_serialPort
            End Get
            Set(value As SerialPort)
                m_serialPort = value
            End Set
        End Property

        Private _IsConnected As Boolean = PrimaryResource.GetConstant(167948) <> 0
        Public Property IsConnected As Boolean
            Get
                Return _IsConnected
            End Get
            Set(value As Boolean)
                _IsConnected = value
            End Set
        End Property

        Private _synchronizingObject As ISynchronizeInvoke

#End Region

#Region "Events"

        Public Event SerialDataEvent As WeightReceivedHandler
        Public Event ConectadoEvent As StatusChangedHandler
        Public Event DesconectadoEvent As DisconnectedHandler
        Public Event DebugData As MessageReceivedHandler

#End Region

        Private _log As New Logger("")

        ''' <summary>
        ''' Declared Async Sub, so callers cannot await it. The caller regains control at the first
        ''' Await that does not complete at once, and reading then continues until Finalizar is
        ''' true.
        ''' </summary>
        Public Async Sub IniciarLectura()
            ' The loop makes at least one pass whatever value Finalizar gets here, because the
            ' condition is tested at the end; setting Finalizar to True elsewhere stops it after
            ' the current pass.
            Finalizar = PrimaryResource.GetConstant(1866632) <> 0
            If _serialPort.IsOpen Then
                Try
                    Do
                        Await LeerDatos()
                    Loop Until Finalizar
                Catch ex As Exception
                    ' Only the message text reaches listeners, and because the Catch sits outside
                    ' the Do, the first exception ends the loop.
                    RaiseEvent DebugData(ex.Message)
                End Try
            End If
        End Sub

        Private Async Function LeerDatos() As Task
            Dim datos As String = ""
            If _serialPort.IsOpen Then
                If RecibirRawData Then
                    ' Visual Basic treats Nothing as equal to "" here, so both an empty and an
                    ' unset StringInicializacion skip the write.
                    If StringInicializacion <> "" Then
                        _serialPort.Write(StringInicializacion)
                    End If
                    ' Mode one reads one byte and converts it with Chr, mode two waits for
                    ' ReadLine to see the port's NewLine, and mode three takes whatever is
                    ' buffered. Any other TipoRead leaves datos empty.
                    Select Case TipoRead
                        Case ReadMode.ReadModeOne
                            datos &= Chr(_serialPort.ReadByte())
                        Case ReadMode.ReadModeThree
                            datos &= _serialPort.ReadExisting()
                        Case ReadMode.ReadModeTwo
                            datos &= _serialPort.ReadLine()
                    End Select
                    ' In raw mode the first argument is the count of bytes still waiting after the
                    ' read, not a parsed value, and the unit is always empty.
                    RaiseEvent SerialDataEvent(_serialPort.BytesToRead, datos, "")
                Else
                    ' Writes the same resource string used as the StringInicializacion default,
                    ' whatever value the property holds now.
                    _serialPort.Write(SecondaryResource.GetString2(410254))
                    Dim posicionFin As Integer
                    ' Builds datos one byte at a time. The loop exits early once the first marker
                    ' is found beyond its resource offset; otherwise it repeats while the second
                    ' marker's position is not beyond its offset and Finalizar is false.
                    Do
                        datos &= Chr(_serialPort.ReadByte())
                        If datos.IndexOf(SecondaryResource.GetString2(4627608)) > PrimaryResource.GetConstant(1866660) Then
                            Exit Do
                        End If
                        posicionFin = datos.IndexOf(SecondaryResource.GetString2(95094))
                    Loop While posicionFin <= PrimaryResource.GetConstant(1866664) AndAlso Not Finalizar
                    ' Double.TryParse overwrites this starting value, setting it to zero when
                    ' parsing fails.
                    Dim valor As Double = PrimaryResource.GetDouble(1866668)
                    Dim unidad As String = ""
                    ' The three unit checks run in sequence with no Else, so when several unit
                    ' strings occur in datos, the last matching check decides unidad.
                    If datos.IndexOf(SecondaryResource.GetString2(1508371)) > PrimaryResource.GetConstant(1866676) Then
                        unidad = SecondaryResource.GetString2(1508371)
                    End If
                    If datos.IndexOf(SecondaryResource.GetString2(1508361)) > PrimaryResource.GetConstant(1866680) Then
                        unidad = SecondaryResource.GetString2(1508361)
                    End If
                    If datos.IndexOf(SecondaryResource.GetString2(1508366)) > PrimaryResource.GetConstant(1866684) Then
                        unidad = SecondaryResource.GetString2(1508366)
                    End If
                    ' All three unit strings are removed and the result trimmed before parsing
                    ' with the current culture. Success raises SerialDataEvent with the number,
                    ' raw text and unit; failure sends the raw text to DebugData.
                    If Not Double.TryParse(Trim(datos.Replace(SecondaryResource.GetString2(1508371), "").Replace(SecondaryResource.GetString2(1508361), "").Replace(SecondaryResource.GetString2(1508366), "")), valor) Then
                        RaiseEvent DebugData(datos)
                    Else
                        RaiseEvent SerialDataEvent(valor, datos, unidad)
                    End If
                End If
            End If
            ' Runs after every pass, even when the port is closed. If the port closes mid-reading,
            ' later passes come straight here, and the loop waits in steps of this delay until
            ' Finalizar is set.
            Await Task.Delay(PrimaryResource.GetConstant(1866688))
        End Function

        ''' <summary>
        ''' Values 1 to 3 match the cases in LeerDatos. TipoRead's default is a resource constant
        ''' converted with CType, which does not reject integers outside the enum.
        ''' </summary>
        Public Enum ReadMode As Integer
            ReadModeOne = 1
            ReadModeTwo = 2
            ReadModeThree = 3
        End Enum

        Private Delegate Sub LineReceivedHandler(text As String)
        ''' <summary>
        ''' Signature for SerialDataEvent: a number, the raw text, and a unit string that is empty
        ''' for raw reads.
        ''' </summary>
        Public Delegate Sub WeightReceivedHandler(Valor As Double, RawData As String, unidad As String)
        Public Delegate Sub StatusChangedHandler()
        Public Delegate Sub DisconnectedHandler()
        Public Delegate Sub MessageReceivedHandler(msg As String)

    End Class

End Namespace
