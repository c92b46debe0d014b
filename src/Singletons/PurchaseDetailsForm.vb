' Holds values a caller sets on a purchase-details form: a document ID, default client and product
' IDs, a DocumentsForm4 reference and two balance amounts, each kept in a private field behind a
' property that stores and returns it unchanged. Pressing Escape closes the form.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports DevExpress.Charts.Native
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.Repository

Namespace Singletons
Partial Public Class PurchaseDetailsForm
    Public Sub New()
        InitializeComponent()
    End Sub

    Dim wIDDocumento As Integer
    Public Property IDDocumento() As Integer
        Get
            ' The getter returns by assigning to the property name, VB's implicit return value.
            IDDocumento = wIDDocumento
        End Get
        Set(ByVal value As Integer)
            wIDDocumento = value
        End Set
    End Property
    ''' <summary>
    ''' Backs DefaultIDCliente; zero until the setter is called.
    ''' </summary>
    Dim wDefaultIDClientes As Integer
    Public Property DefaultIDCliente() As Integer
        Get
            DefaultIDCliente = wDefaultIDClientes
        End Get
        Set(ByVal value As Integer)
            wDefaultIDClientes = value
        End Set
    End Property
    Dim wDefaultIDArticulo As String
    Public Property DefaultIDProducto() As String
        Get
            DefaultIDProducto = wDefaultIDArticulo
        End Get
        Set(ByVal value As String)
            wDefaultIDArticulo = value
        End Set
    End Property
    ''' <summary>
    ''' Only stores the reference; nothing here creates, checks or disposes the form it points to.
    ''' </summary>
    Dim wRequisicionesMain As DocumentsForm4
    Public Property RequisicionesMain() As DocumentsForm4
        Get
            RequisicionesMain = wRequisicionesMain
        End Get
        Set(ByVal value As DocumentsForm4)
            wRequisicionesMain = value
        End Set
    End Property
    Dim wSaldo As Double
    Public Property Saldo() As Double
        Get
            Saldo = wSaldo
        End Get
        Set(ByVal value As Double)
            wSaldo = value
        End Set
    End Property
    ''' <summary>
    ''' Kept separately from Saldo; neither value is computed from the other here.
    ''' </summary>
    Dim wSaldoFinal As Double
    Public Property SaldoFinal() As Double
        Get
            SaldoFinal = wSaldoFinal
        End Get
        Set(ByVal value As Double)
            wSaldoFinal = value
        End Set
    End Property
#Region "Ventana Keys Press"
    ''' <summary>
    ''' Escape calls Close, then the key still goes to the base handler, so base processing runs
    ''' after Close.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        Select Case keyData
            Case Keys.Escape
                Me.Close()
        End Select
        Return MyBase.ProcessDialogKey(keyData)
    End Function
#End Region
End Class
End Namespace
