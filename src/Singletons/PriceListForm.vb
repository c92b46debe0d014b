' Ribbon form exposing IDCliente and IDProducto as settable properties; its constructor builds the
' designer layout, then attaches a Load handler with an empty body.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository

Namespace Singletons
Public NotInheritable Class PriceListForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Sub New()
        InitializeComponent()
        AddHandler Me.Load, AddressOf PriceListForm_Load
    End Sub

    ''' <summary>
    ''' The default comes from PrimaryResource.GetConstant, evaluated once per new instance before
    ''' the constructor body runs.
    ''' </summary>
    Public Property IDCliente As Integer = PrimaryResource.GetConstant(247068)
    ''' <summary>
    ''' Starts as an empty string, not Nothing.
    ''' </summary>
    Public Property IDProducto As String = ""

    Private Sub PriceListForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

End Class
End Namespace
