' Plain data containers grouped by area: cheque requests with their SPEI transfer details, wallet
' records, price entries, branch settings and attachments, plus a module that holds shared
' promotion state. The types hold no logic beyond property defaults and one constructor, so
' callers fill and read them directly. String properties start as empty strings rather than
' Nothing, so they can be read without a null check. Several classes declare no members at all.
Namespace Singletons


#Region "Cheques"

Public NotInheritable Class ChequeRequest

    Public NotInheritable Class SpeiTransfer
        Public Property XMLFileName As String = ""
        Public Property OrdenanteRFC As String = ""
        Public Property OrdenanteCuenta As String = ""
        Public Property OrdenanteBancoEmisor As String = ""
        Public Property OrdenanteNombre As String = ""
        ''' <summary>
        ''' Double with a default of 0 until a caller assigns the amount.
        ''' </summary>
        Public Property BeneficiarioMonto As Double
        Public Property BeneficiarioRFC As String = ""
        Public Property ClaveRasteo As String = ""
        Public Property Cadena As String = ""
        Public Property Sello As String = ""
        Public Property NumeroCertificado As String = ""
        Public Property FechaOperacion As Date
        Public Property BancoEmisor As String = ""
        Public Property BancoReceptor As String = ""
    End Class
    Public Property IDCheque As Integer
    Public Property UIDSAT As String = ""
    Public Property EmailCliente As String = ""
    Public Property Concepto As String = ""
    Public Property XMLStore As String = ""
    Public Property IDCliente As Integer
    ''' <summary>
    ''' Defaults to Nothing until a caller attaches the source row.
    ''' </summary>
    Public Property drCheque As DataRow

    ''' <summary>
    ''' Each ChequeRequest gets its own SpeiTransfer instance, so callers can set SPEI fields right
    ''' away without creating the object first.
    ''' </summary>
    Public Property SPEIInfo As New SpeiTransfer

End Class

#End Region

Public NotInheritable Class ReceiptSettings
End Class

Public NotInheritable Class ReportSettings
End Class

Public NotInheritable Class SessionHolder

    Private textGenerator As New RandomTextGenerator

End Class

Public NotInheritable Class BranchCounter

    Public Property NumSuc As Integer

    ''' <summary>
    ''' With no parameterless constructor, every BranchCounter must be built with a branch number.
    ''' </summary>
    Public Sub New(e As Integer)
        NumSuc = e
    End Sub

End Class

#Region "Security"

Public NotInheritable Class Attachments

    Public NotInheritable Class AttachmentFile
        Public Property Bytes As Byte()
        Public Property FileName As String = ""
    End Class

End Class

#End Region

Public NotInheritable Class NotificationSettings
End Class

#Region "Monedero"
Public NotInheritable Class WalletRecord

    Public Property LectorHuellaF As FingerprintEnrollForm

    Public Property IDMonederoByHuella As Integer

    Public Property NombreMonedero As String = ""

    ''' <summary>
    ''' Subscribers get both the wallet ID and its name in one call.
    ''' </summary>
    Public Delegate Sub WalletChangedHandler(IDMonedero As Integer, NombreMonedero As String)
    Public Event WalletChanged As WalletChangedHandler

    Public Delegate Sub MessageHandler(msg As String)
    Public Event MessageReceived As MessageHandler

    Public Property ParentIDMonedero As Integer

    Private lastMessage As String = ""
    Private lastEventTime As Date
    Private extraInfo As String = ""
    Private notes As String = ""

End Class
#End Region

Public NotInheritable Class ExportSettings
End Class

Public NotInheritable Class ImportSettings
End Class

#Region "Lista de Precios"

Public NotInheritable Class PriceEntry
    Public Property Precio As Double
    Public Property Lista As Integer
End Class

#End Region

Public NotInheritable Class AuditSettings
End Class

Public NotInheritable Class ConfigSettings
End Class

#Region "Barras Sucursal"

Friend NotInheritable Class BranchSettings

    Public Property NumSuc As Integer

    ''' <summary>
    ''' Members start at 1, so an unassigned BranchStatus (0) matches neither member.
    ''' </summary>
    Public Enum BranchStatus
        ByCentro = 1
        BySucursal = 2
    End Enum

End Class

#End Region

Public NotInheritable Class LogSettings
End Class

#Region "Promociones"

Friend Module PromotionState

    ''' <summary>
    ''' Module members are shared across the assembly, so every caller sees this same Hashtable;
    ''' keys and values are untyped Object.
    ''' </summary>
    Public Property PromosUnicasAplicadas As New Hashtable

End Module

#End Region

End Namespace
