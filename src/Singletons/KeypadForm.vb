' Provides a keypad dialog in which 42 buttons share one click handler that appends each button's
' text to a single text editor, building the entry one key at a time. Paired get and set methods
' expose the editor's value, a message label's text and the editor's password-masking state, so
' the caller can preset them and read back the typed value. The constructor attaches every event
' handler once per instance.
Namespace Singletons
Public NotInheritable Class KeypadForm

    Public Sub New()
        InitializeComponent()
        ' Handlers are attached only after InitializeComponent because the controls are Nothing
        ' until it has created them, so an earlier AddHandler would throw a
        ' NullReferenceException.
        AddHandler FormClosing, AddressOf KeypadForm_FormClosing
        AddHandler Load, AddressOf KeypadForm_Load
        AddHandler SimpleButton1.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton2.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton3.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton4.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton5.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton6.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton7.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton8.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton9.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton10.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton11.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton12.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton13.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton14.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton15.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton16.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton17.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton18.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton19.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton20.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton21.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton22.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton23.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton24.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton25.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton26.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton27.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton28.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton29.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton30.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton31.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton32.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton33.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton34.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton35.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton36.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton37.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton38.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton39.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton40.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton41.Click, AddressOf KeypadButton_Click
        AddHandler SimpleButton42.Click, AddressOf KeypadButton_Click
        ' Keys typed on the physical keyboard go to the editor through these handlers and not
        ' through KeypadButton_Click.
        AddHandler TextEdit1.KeyDown, AddressOf TextEdit1_KeyDown
        AddHandler TextEdit1.EditValueChanged, AddressOf TextEdit1_EditValueChanged
        ' The last two buttons get their own handlers instead of the shared append handler, so
        ' clicking them adds no text.
        AddHandler SimpleButton43.Click, AddressOf SimpleButton43_Click
        AddHandler SimpleButton44.Click, AddressOf SimpleButton44_Click
    End Sub

    ''' <summary>
    ''' Reads the editor's EditValue, which holds both typed text and keypad input, so this returns
    ''' the full entry.
    ''' </summary>
    Public Function GetWindowCaption() As String
        Return CStr(TextEdit1.EditValue)
    End Function

    Public Sub SetWindowCaption(ByVal value As String)
        TextEdit1.EditValue = value
    End Sub

    Public Function GetSettingValue() As String
        Return MsgLabel.Text
    End Function

    ''' <summary>
    ''' The label only shows text to the user; the typed entry is never written here.
    ''' </summary>
    Public Sub SetSettingValue(ByVal value As String)
        MsgLabel.Text = value
    End Sub

    ''' <summary>
    ''' Reports only UseSystemPasswordChar; the PasswordChar that SetInputEnabled also sets is not
    ''' read back.
    ''' </summary>
    Public Function GetInputEnabled() As Boolean
        Return TextEdit1.Properties.UseSystemPasswordChar
    End Function

    ''' <summary>
    ''' Both the mask character and the system-mask flag come from PrimaryResource constants, so the
    ''' exact masking is set outside this form. A nonzero constant turns the flag on.
    ''' </summary>
    Public Sub SetInputEnabled(ByVal value As Boolean)
        If value Then
            TextEdit1.Properties.PasswordChar = ChrW(PrimaryResource.GetConstant(1208072))
            TextEdit1.Properties.UseSystemPasswordChar = PrimaryResource.GetConstant(1208076) <> 0
            ' The early return keeps the False-branch values from overwriting the True-branch
            ' ones.
            Return
        End If
        TextEdit1.Properties.PasswordChar = ChrW(PrimaryResource.GetConstant(1208080))
        TextEdit1.Properties.UseSystemPasswordChar = PrimaryResource.GetConstant(1208084) <> 0
    End Sub

    Private Sub KeypadForm_Load(sender As Object, e As EventArgs)
    End Sub

    Private Sub KeypadForm_FormClosing(sender As Object, e As FormClosingEventArgs)
    End Sub

    ''' <summary>
    ''' A key types its caption at the end of the editor.
    ''' </summary>
    Private Sub KeypadButton_Click(sender As Object, e As EventArgs)
        ' VB's & treats a Nothing EditValue as empty, so from an empty editor pressing "7" then
        ' "3" gives "7" and then "73". The cast throws for any sender that is not a SimpleButton.
        TextEdit1.EditValue = CStr(TextEdit1.EditValue) & CType(sender, DevExpress.XtraEditors.SimpleButton).Text
    End Sub

    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs)
    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton43_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton44_Click(sender As Object, e As EventArgs)
    End Sub

End Class
End Namespace
