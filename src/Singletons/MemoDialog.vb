Imports DevExpress.XtraEditors

Namespace Singletons
''' <summary>
''' Builds its designer controls, then attaches one click handler to each of two buttons;
''' NotInheritable blocks subclassing.
''' </summary>
Public NotInheritable Class MemoDialog

    Public Sub New()
        InitializeComponent()
        ' Controls exist only after InitializeComponent, so wire handlers here.
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
        ' Each new instance attaches its own pair of handlers exactly once.
        AddHandler SimpleButton2.Click, AddressOf SimpleButton2_Click
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs)
    End Sub

End Class
End Namespace
