' Defines a payment request, a card transaction result and two holders of connection settings.
' Numeric, Boolean and enum defaults come from PrimaryResource lookups when an object is created.
' The request's constructor then replaces several of those defaults with stored settings. Every
' other member is a plain property.
Namespace Singletons
Public NotInheritable Class Terminal
    Public NotInheritable Class PaymentRequest
        Public Property Trama As String = ""
        ''' <summary>
        ''' CType does not check the range of an enum, so a constant outside the listed members is
        ''' stored without error.
        ''' </summary>
        Public Property TipoMovimiento As MovementKind = CType(PrimaryResource.GetConstant(1866272), MovementKind)
        Public Property Moneda As CurrencyType = CType(PrimaryResource.GetConstant(1866276), CurrencyType)
        Public Property Importe As Double = PrimaryResource.GetDouble(1866280)
        Public Property MesesSinIntereses As Integer = PrimaryResource.GetConstant(1866288)
        Public Property Referencia As String = ""
        Public Property Propina As Double = PrimaryResource.GetDouble(1866292)
        Public Property Usuario As String = ""
        Public Property Contraseña As String = ""
        ''' <summary>
        ''' Each path through the constructor assigns TimeOut, so this initializer's value is always
        ''' replaced.
        ''' </summary>
        Public Property TimeOut As Integer = PrimaryResource.GetConstant(1866300)
        ''' <summary>
        ''' Unlike its neighbours this property has no initializer, so it stays Nothing until a
        ''' caller assigns it.
        ''' </summary>
        Public Property UpdateConfigInfo As TerminalConnection
        Public Property TransaccionIDOriginal As String = ""
        ''' <summary>
        ''' Runs after the property initializers, so the settings read here override the defaults
        ''' for the user name, password and timeout.
        ''' </summary>
        Public Sub New()
            ' The user name, password and timeout are read from the same settings section, each
            ' under its own entry name.
            Usuario = UiDefaults.Settings.GetValue(SecondaryResource.GetString2(387979), SecondaryResource.GetString2(78413))
            Using buffer As New DisposableBuffer
                ' The stored value is decrypted with a short-lived buffer that the Using block
                ' disposes as soon as the password is set.
                Contraseña = buffer.Decrypt(UiDefaults.Settings.GetValue(SecondaryResource.GetString2(387979), SecondaryResource.GetString2(214345)))
            End Using
            Dim f As String = UiDefaults.Settings.GetValue(SecondaryResource.GetString2(387979), SecondaryResource.GetString2(3395252))
            ' An empty setting and a non-numeric one fall back to two different resource
            ' constants; for example "abc" takes the second, while "30" reaches CInt and yields
            ' 30.
            If f = "" Then
                TimeOut = PrimaryResource.GetConstant(1866308)
                Return
            End If
            If IsNumeric(f) = False Then
                TimeOut = PrimaryResource.GetConstant(1866312)
                Return
            End If
            ' IsNumeric also accepts decimals, so "2.5" becomes 2 through CInt's banker's
            ' rounding, and a value beyond the Integer range makes CInt throw OverflowException.
            TimeOut = CInt(f)
        End Sub
        ''' <summary>
        ''' Every value, ports and the timeout included, is kept as a string, so callers must parse
        ''' them themselves.
        ''' </summary>
        Public NotInheritable Class TerminalConnection
            Public Property IP As String = ""
            Public Property PUERTO As String = ""
            Public Property IP_UPDATE As String = ""
            Public Property PUERTO_UPDATE As String = ""
            Public Property TIMEOUT As String = ""
            Public Property LLAVE As String = ""
            Public Property mer_id As String = ""
            Public Property ter_id As String = ""
            Public Property merUSD_id As String = ""
            Public Property terUSD_id As String = ""
            Public Property PUERTOCOM As String = ""
            Public Property SOCKETIP As String = ""
            Public Property SOCKETPORT As String = ""
            Public Property HTTP_ADDRESS As String = ""
            Public Property HTTP_PORT As String = ""
        End Class
        Public Enum CurrencyType
            MX
            US
        End Enum
        Public Enum MovementKind
            Compra
            Devolucion
            Cancelacion
            Tempo
            Cierre
            Preautorizacion
            Cargo
            Corte
            ConsultaTarjeta
            ConsultaMSI
            ConsultaTransaccion
            ConsultaStatus
            CargoReverso
        End Enum
    End Class
    Public NotInheritable Class CardTransaction
        Public Property UUIDVenta As String = ""
        Public Property Respuesta As String = ""
        Public Property ErrorStr As String = ""
        Public Property TipoTarjeta As CardKind = CType(PrimaryResource.GetConstant(1866456), CardKind)
        Public Property TrasaccionID As String = ""
        Public Property AutorizacionID As String = ""
        Public Property TrasaccionIDOrigen As String = ""
        ''' <summary>
        ''' Any nonzero resource constant gives True and zero gives False.
        ''' </summary>
        Public Property IsApproved As Boolean = PrimaryResource.GetConstant(1866460) <> 0
        Public Property NumeroTarjeta As String = ""
        Public Property Importe As Double = PrimaryResource.GetDouble(1866464)
        Public Property Meses As Integer = PrimaryResource.GetConstant(1866472)
        Public Property MarcaTarjeta As String = ""
        Public Property FormaTarjeta As EntryMode = CType(PrimaryResource.GetConstant(1866476), EntryMode)
        Public Property IsFirmadaElectronicamente As Boolean = PrimaryResource.GetConstant(1866480) <> 0
        Public Property ds As DataSet = CacheHandle.SharedDataSet
        Public Enum CardKind
            Debito
            Credito
        End Enum
        Public Enum EntryMode
            Magnetica
            Insercion
            Manual
            NFC
        End Enum
    End Class
    ''' <summary>
    ''' Shares TerminalConnection's endpoint fields but has two numbered NEGOCIO/TERMINAL pairs in
    ''' place of its four id fields, and adds CASHBACK; all values stay strings.
    ''' </summary>
    Public NotInheritable Class TerminalSettings
        Public Property IP As String = ""
        Public Property PUERTO As String = ""
        Public Property IP_UPDATE As String = ""
        Public Property PUERTO_UPDATE As String = ""
        Public Property TIMEOUT As String = ""
        Public Property LLAVE As String = ""
        Public Property NEGOCIO1 As String = ""
        Public Property TERMINAL1 As String = ""
        Public Property NEGOCIO2 As String = ""
        Public Property TERMINAL2 As String = ""
        Public Property PUERTOCOM As String = ""
        Public Property CASHBACK As String = ""
        Public Property SOCKETIP As String = ""
        Public Property SOCKETPORT As String = ""
        Public Property HTTP_ADDRESS As String = ""
        Public Property HTTP_PORT As String = ""
    End Class
End Class
End Namespace
