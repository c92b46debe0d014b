' Opens the form as a modal dialog only when the primary screen is wide enough, otherwise warns
' and returns cancel; a separate class carries a data set and filter text.
Imports System.Security.Cryptography
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars

Namespace Singletons
Public Class ChequesForm
    ' The screen the form opens on.
    Private ReadOnly VGA As Rectangle = Screen.PrimaryScreen.Bounds

    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf ChequesForm_Load
    End Sub

    Public Function CheckDateRange() As Integer
        ' A 1366-pixel-wide screen, for example, gets the warning and vbCancel without showing the
        ' form.
        If VGA.Width < 1592 Then
            Dim Resultado As DialogResult = MessageBox.Show("Resolucion de pantalla no optimizada, se recomienda 1590 x 900 pixeles de resolucion", "Optimizar a resoluciones recomendadas !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return vbCancel
        Else
            ' Returns the dialog result converted to an Integer.
            Return MyBase.ShowDialog(Me.ParentForm())
        End If
    End Function

    Private Sub ChequesForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

End Class

Public Class ChequeState
    Friend ChequeDataSet As DataSet
    Public Filter As String = ""

End Class

End Namespace
