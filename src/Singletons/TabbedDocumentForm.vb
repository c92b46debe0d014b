Imports DevExpress.XtraBars.Docking2010.Views

Namespace Singletons
Public NotInheritable Class TabbedDocumentForm

    ''' <summary>
    ''' Subscriptions come after InitializeComponent because DocumentManager1 and TabbedView1 are
    ''' created there and would still be Nothing before it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Four events share one handler, so it cannot assume one sender or event-args type.
        AddHandler FormClosing, AddressOf OnDocumentEvent
        AddHandler Load, AddressOf OnDocumentEvent
        AddHandler DocumentManager1.ViewChanged, AddressOf OnDocumentEvent
        AddHandler TabbedView1.DocumentActivated, AddressOf OnDocumentEvent
        ' Closing a tab goes to its own handler, apart from activation, view changes, load and
        ' form closing.
        AddHandler TabbedView1.DocumentClosed, AddressOf OnTabbedDocumentChanged
    End Sub

    Private Sub OnDocumentEvent(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Only TabbedView1.DocumentClosed reaches this handler.
    ''' </summary>
    Private Sub OnTabbedDocumentChanged(sender As Object, e As EventArgs)
    End Sub

End Class
End Namespace
