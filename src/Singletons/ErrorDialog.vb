' Shows an error message with an optional details pane; callers set the public fields before the
' form loads, since the Load handler copies them into the controls only at that point.
Imports DevExpress.XtraEditors

Namespace Singletons
Public NotInheritable Class ErrorDialog
    Sub New()
        InitializeComponent()
        AddHandler Me.Load, AddressOf ErrorDialog_Load
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
        AddHandler SimpleButton2.Click, AddressOf SimpleButton2_Click
    End Sub
    Public _message As String = "", _details As String = ""
    Public _exception As Exception = Nothing
    Public _showDetails As Boolean

    ''' <summary>
    ''' Shows the message, and the details below it only when _showDetails is set.
    ''' </summary>
    Private Sub ErrorDialog_Load(sender As Object, e As EventArgs)
        ErrorMsg.Text = _message
        MemoEdit1.Text = _details
        SplitContainerControl1.Panel2Collapsed = Not _showDetails
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Escape closes the dialog, and the key is still passed to the base handler for its usual
    ''' processing.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
        If keyData = Keys.Escape Then Close()
        Return MyBase.ProcessDialogKey(keyData)
    End Function
End Class
End Namespace
