' Carries the data for a credit note against a document: a document ID, a movement type, a concept
' text and a second ID, IDDocumentoNC. CreditNoteKind separates client notes (1000) from supplier
' notes (2000), and CreditNoteAction pairs one kind with an integer action code.
Namespace Singletons
Public NotInheritable Class CreditNote

    ''' <summary>
    ''' The IDs and the movement type start at 0 and Concepto starts as an empty string, so unset
    ''' values read as 0 or empty rather than Nothing.
    ''' </summary>
    Private _IDDocumento As Integer = 0
    Property IDDocumento() As Integer
        Get
            Return _IDDocumento
        End Get

        Set(ByVal value As Integer)
            _IDDocumento = value
        End Set
    End Property


    Private _TipoMovimientoNotaCredito As Integer = 0
    Property TipoMovimientoNotaCredito() As Integer
        Get
            Return _TipoMovimientoNotaCredito
        End Get

        Set(ByVal value As Integer)
            _TipoMovimientoNotaCredito = value
        End Set
    End Property

    Private _Concepto As String = ""
    Property Concepto() As String
        Get
            Return _Concepto
        End Get

        Set(ByVal value As String)
            _Concepto = value
        End Set
    End Property
    Private _IDDocumentoNC As Integer = 0
    Property IDDocumentoNC() As Integer
        Get
            Return _IDDocumentoNC
        End Get

        Set(ByVal value As Integer)
            _IDDocumentoNC = value
        End Set
    End Property

    Public Enum CreditNoteKind
        NotaCreditoCliente = 1000
        NotaCreditoProveedor = 2000
    End Enum


    Public NotInheritable Class CreditNoteAction

        ''' <summary>
        ''' Until it is assigned, TipoNotaCredito holds 0, which matches neither named kind.
        ''' AccionNC also starts at 0.
        ''' </summary>
        Private _TipoNotaCredito As CreditNoteKind

        Property TipoNotaCredito() As CreditNoteKind
            Get
                Return _TipoNotaCredito
            End Get

            Set(ByVal value As CreditNoteKind)
                _TipoNotaCredito = value
            End Set
        End Property

        Private _AccionNC As Integer

        Property AccionNC() As Integer
            Get
                Return _AccionNC
            End Get

            Set(ByVal value As Integer)
                _AccionNC = value
            End Set
        End Property

    End Class
End Class
End Namespace
