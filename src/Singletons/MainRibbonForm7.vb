Namespace Singletons
''' <summary>
''' Partial with the designer file, which makes this a RibbonForm.
''' </summary>
Public Class MainRibbonForm7
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub


End Class
End Namespace
