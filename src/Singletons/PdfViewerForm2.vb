' A ribbon form that shows the PDF named in _PDFFile. The constructor wires the Load handler, so
' the path must be set before the form loads.
Imports DevExpress.XtraBars
Namespace Singletons
Public NotInheritable Class PdfViewerForm2
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm
    Sub New()
        InitializeComponent()
        BL.LoadAppearanceSettings(Me, "")
        AddHandler Me.Load, AddressOf PdfViewerForm2_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
    End Sub
    Public Property _PDFFile As String

    ''' <summary>
    ''' Opens the file the caller named.
    ''' </summary>
    Private Sub PdfViewerForm2_Load(sender As Object, e As EventArgs)
        ' VB compares Nothing as equal to "", so an unset path skips loading instead of failing.
        If _PDFFile <> "" Then PdfViewer1.LoadDocument(_PDFFile)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs)
    End Sub
End Class

Friend NotInheritable Class BL
    Friend Shared Sub LoadAppearanceSettings(form As Form, key As String)
    End Sub
End Class
End Namespace
