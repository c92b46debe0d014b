Imports DevExpress.XtraBars
Namespace Singletons
Public NotInheritable Class PdfViewerForm2
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm
    Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent so these settings override the designer's values.
        BL.LoadAppearanceSettings(Me, "")
        AddHandler Me.Load, AddressOf PdfViewerForm2_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
    End Sub
    Public Property _PDFFile As String
End Class
End Namespace
