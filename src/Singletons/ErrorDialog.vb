Imports DevExpress.XtraEditors

Namespace Singletons
Public NotInheritable Class ErrorDialog
    Sub New()
        InitializeComponent()
        AddHandler Me.Load, AddressOf ErrorDialog_Load
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
        AddHandler SimpleButton2.Click, AddressOf SimpleButton2_Click
    End Sub
    ''' <summary>
    ''' These default to empty strings and Nothing when the caller leaves them unset.
    ''' </summary>
    Public _message As String = "", _details As String = ""
    Public _exception As Exception = Nothing
    Public _showDetails As Boolean

    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
        ' Escape closes the form, but the key still goes to the base handling afterwards.
        If keyData = Keys.Escape Then Close()
        Return MyBase.ProcessDialogKey(keyData)
    End Function
End Class
End Namespace
