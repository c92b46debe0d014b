' Holds a document ID and a read-only flag for a form, and wires its load, drag-and-drop and
' toolbar events to private handlers. The constructor routes form drag events, grid drag events
' and toolbar item clicks into a shared set of handlers, so one method can serve several events.
Namespace Singletons
Public NotInheritable Class DocumentApprovalForm

    Public Sub New()
        InitializeComponent()
        ' Handlers are attached after InitializeComponent so the designer-created bars and grid
        ' exist when AddHandler reaches them.
        AddHandler Load, AddressOf OnFormLoad
        AddHandler DragOver, AddressOf OnFormLoad
        AddHandler DragEnter, AddressOf HandleCommandAction
        AddHandler DragDrop, AddressOf HandleDragOverForm
        ' Handlers taking (Object, EventArgs) bind through relaxed delegate conversion, so a
        ' toolbar click can share a method with drag events.
        AddHandler BarButtonItem1.ItemClick, AddressOf OnFormLoad
        AddHandler GridControl1.DragEnter, AddressOf HandleGridDragEnter
        AddHandler GridControl1.DragOver, AddressOf HandleGridDragOver
        AddHandler GridControl1.DragDrop, AddressOf HandleGridDragDrop
        AddHandler BarButtonItem2.ItemClick, AddressOf HandleDragOverForm
        AddHandler BarButtonItem3.ItemClick, AddressOf HandleGridDragEnter
        AddHandler BarButtonItem5.ItemClick, AddressOf HandleCommandAction
        AddHandler BarButtonItem6.ItemClick, AddressOf HandleGridDragOver
        AddHandler BarButtonItem7.ItemClick, AddressOf HandleGridDragDrop
        ' Only this handler takes ItemClickEventArgs, so it binds solely to item-click events.
        AddHandler BarButtonItem8.ItemClick, AddressOf HandleRefreshAction
    End Sub

    ''' <summary>
    ''' Stays 0 until a caller sets IDDocumento.
    ''' </summary>
    Private _idDocumento As Integer
    Public Property IDDocumento() As Integer
        Get
            Return _idDocumento
        End Get
        Set(ByVal value As Integer)
            _idDocumento = value
        End Set
    End Property

    ''' <summary>
    ''' Stays False until a caller sets SoloLectura.
    ''' </summary>
    Private _soloLectura As Boolean

    Public Property SoloLectura As Boolean
        Get
            Return _soloLectura
        End Get
        Set(ByVal value As Boolean)
            _soloLectura = value
        End Set
    End Property

    Private Sub OnFormLoad(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleCommandAction(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleDragOverForm(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleGridDragEnter(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleGridDragOver(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleGridDragDrop(sender As Object, e As EventArgs)
    End Sub

    Private Sub HandleRefreshAction(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
End Class
End Namespace
