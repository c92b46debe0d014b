' A form whose fields take their defaults from PrimaryResource.GetConstant when it is created, and
' whose constructor routes its Load and FormClosing events to its own handlers.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI

Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Namespace Singletons
Partial Public NotInheritable Class DocumentsForm
    ''' <summary>
    ''' Because _Tipo is a public writable property, callers can replace this default after
    ''' construction.
    ''' </summary>
    Public Property _Tipo As Integer = PrimaryResource.GetConstant(1301276)

    ''' <summary>
    ''' Any nonzero constant makes AplicarDashboard True, and zero makes it False.
    ''' </summary>
    Private AplicarDashboard As Boolean = PrimaryResource.GetConstant(1301280) <> 0
    Private PantallaAnomalias As Integer = PrimaryResource.GetConstant(1301284)

    Public Sub New()
        InitializeComponent()
        AddHandler FormClosing, AddressOf DocumentsForm_FormClosing
        AddHandler Load, AddressOf DocumentsForm_Load
    End Sub

    Private Sub DocumentsForm_FormClosing(sender As Object, e As FormClosingEventArgs)
    End Sub

    Private Sub DocumentsForm_Load(sender As Object, e As EventArgs)
    End Sub
End Class
End Namespace
