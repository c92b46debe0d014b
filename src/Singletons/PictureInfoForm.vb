' Defines a sealed form class that, once InitializeComponent has run in its constructor, attaches
' handlers for its Load event and for clicks on SimpleButton1 and HyperlinkLabelControl1; each
' handler body is empty.
Imports DevExpress.XtraEditors
Namespace Singletons
Public NotInheritable Class PictureInfoForm
    Sub New()
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        AddHandler Load, AddressOf PictureInfoForm_Load
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
        AddHandler HyperlinkLabelControl1.Click, AddressOf HyperlinkLabelControl1_Click
    End Sub
    Private Sub PictureInfoForm_Load(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub HyperlinkLabelControl1_Click(sender As Object, e As EventArgs)
    End Sub

End Class
End Namespace
