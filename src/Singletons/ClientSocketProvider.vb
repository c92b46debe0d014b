' Declares small session-level classes in the Singletons namespace. ClientSession keeps a client
' DataTable, taking either the one passed in or one loaded through TableAccessor.GetClientesTable
' from a new data set. It also exposes server-related flags, events and enums. ClientSession's
' defaults and DeviceInitializer's logging switch are read from PrimaryResource.GetConstant.
' EmptyModel and UnusedModel hold nothing, and TableHolder2 only stores the table it is given.
Imports ElraDor.Ixvibex.Chat

Namespace Singletons
Public NotInheritable Class ClientSession

    Public Table As DataTable

    ''' <summary>
    ''' A passed table is kept as that same object; otherwise one is loaded via
    ''' TableAccessor.GetClientesTable. The caller's variable is never reassigned despite ByRef.
    ''' </summary>
    Public Sub New(Optional ByRef table As DataTable = Nothing)
        If table IsNot Nothing Then
            Me.Table = table
        End If
        ' Tests the field rather than the argument, so the load runs only when no table was
        ' passed.
        If Me.Table Is Nothing Then
            Me.Table = TableAccessor.GetClientesTable(MbDataSetFactory.Create())
        End If
    End Sub

    ''' <summary>
    ''' Property initializers run on every construction before the rest of the constructor body, so
    ''' each instance looks these constants up again.
    ''' </summary>
    Public Property QueryServer As Boolean = PrimaryResource.GetConstant(177568) <> 0
    Public Property IDCliente As Integer = PrimaryResource.GetConstant(177572)
    Public Property LectorHuellaF As FingerprintEnrollForm

#Region "ServerEvents"
#Region "Delegates"
    Public Delegate Sub WalletHandler(IDMonedero As Integer)
    Public Delegate Sub MessageHandler(msg As String)
#End Region

#Region "Events"
    Public Event OnServerUserBinded As WalletHandler
    Public Event OnServerError As MessageHandler
#End Region

#End Region

    Public Enum ResultCode
        Punto = 1
        Option2 = 2
        Repartidor = 3

        Option4 = 999
    End Enum

    Public Enum Level
        Low = 10
        iSO = 20
        Windows = 30
    End Enum

End Class

Public NotInheritable Class EmptyModel

    Public Sub New()
    End Sub

End Class

Friend NotInheritable Class DeviceInitializer

    Private _logger As New Logger("")
    Private _path As String = ""

    Public Sub New()
        ' Passes True when the looked-up constant is nonzero, which turns on the logger's
        ' admin-only setting.
        LoggerOptions.SetLogOnlyIfAdmin(_logger, PrimaryResource.GetConstant(177680) <> 0)
    End Sub

End Class

Public NotInheritable Class UnusedModel

    Public Sub New()
    End Sub

End Class

Public NotInheritable Class TableHolder2

    Private _table As DataTable

    Public Sub New(ByRef table As DataTable)
        ' Stores a reference to the caller's table, so changes made through either reference are
        ' seen by both.
        _table = table
    End Sub

End Class
End Namespace
