Namespace Singletons
Public Class PaymentAuthorizationForm
    Private _Parent As HistoryTracker
    Private VBuscarDoc As System.Data.DataTable
    Private CBS As String = ""
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim P = ScreenMembers.GetStatusA(Me)
        _Parent = New HistoryTracker(P)

        ' _Parent is already built by the time the Load handler runs.
        AddHandler Load, AddressOf PaymentAuthorizationForm_Load
    End Sub

    ''' <summary>
    ''' Stays False unless a caller grants it.
    ''' </summary>
    Public Property PuedeAutorizarPago As Boolean = False

    Private Sub PaymentAuthorizationForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

End Class
End Namespace
