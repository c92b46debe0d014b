Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports RawInput_dll

Namespace Singletons
Public Class EvaluationsForm
    Public Property TipoEvaluacion As Integer
    Public Property IDCliente As Integer

    Public Property ISOControl As String
    Public Property ISORevision As String
    Public Property ISOFecha As String

    Public Sub New()
        InitializeComponent()
        ' Wired here without Handles clauses; adding one too would run handlers twice.
        AddHandler Me.Load, AddressOf EvaluationsForm_Load
        ' Any click on the ribbon control also runs BarButtonItem2's handler.
        AddHandler RibbonControl.Click, AddressOf BarButtonItem2_ItemClick
        ' Reruns the Load handler, which must therefore stay safe to run repeatedly.
        AddHandler BarButtonItem1.ItemClick, AddressOf EvaluationsForm_Load
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
    End Sub

    ''' <summary>
    ''' Plain EventArgs lets one method serve both the form's Load event and BarButtonItem1's
    ''' ItemClick.
    ''' </summary>
    Private Sub EvaluationsForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        ' Hands CargarTablas this form and the Clientes_Evaluaciones table of Compras_ReportesDS,
        ' and runs again on each BarButtonItem1 click.
        CargarTablas(Me, Compras_ReportesDS.Clientes_Evaluaciones)
    End Sub

    ''' <summary>
    ''' Takes plain EventArgs so both the ribbon's Click and BarButtonItem2's ItemClick can attach
    ''' to it.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
