Imports DevExpress.XtraEditors
Namespace Singletons
Public NotInheritable Class PictureInfoForm
    Sub New()
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        AddHandler Load, AddressOf PictureInfoForm_Load
        ' Controls exist only after InitializeComponent, so handlers attach here.
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
        AddHandler HyperlinkLabelControl1.Click, AddressOf HyperlinkLabelControl1_Click
    End Sub
End Class
End Namespace
