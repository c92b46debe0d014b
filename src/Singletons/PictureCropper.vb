' Attaches crop-selection mouse handling to a DevExpress PictureEdit and holds the selection
' state. The constructor stores the control and starts with handling off. ToggleMouseEvents
' switches the MouseDown handler on or off together with the flag that IsMouseEnabled reports, and
' each click then records where it fell.
Namespace Singletons
Partial Friend NotInheritable Class PictureCropper
    Private _Imagen As Image

    Private _MouseDown As Boolean

    Private _PuntoClick As Point = New Point()
    Private _PuntoMove As Point = New Point()
    Private _PuntoUP As Point = New Point()

    Private _CuadroFocus As Rectangle

    Private _PictureBox As DevExpress.XtraEditors.PictureEdit

    Private _TomandoFoto As Boolean = 0

    Private _CuadroFoto As Rectangle

    Private _PuntoMouse As Point

    Public Sub New(PictureEdit1 As DevExpress.XtraEditors.PictureEdit)
        Me.PictureBox = PictureEdit1
        ToggleMouseEvents(False)
    End Sub

    Property PictureBox() As DevExpress.XtraEditors.PictureEdit
        Get
            Return _PictureBox
        End Get

        Set(ByVal value As DevExpress.XtraEditors.PictureEdit)
            _PictureBox = value
        End Set
    End Property

    ''' <summary>
    ''' AddHandler does not check for duplicates, so enabling twice makes each click run the handler
    ''' twice, and one disable removes only one copy. RemoveHandler on a handler that was never
    ''' added does nothing, which the constructor relies on.
    ''' </summary>
    Public Sub ToggleMouseEvents(ByVal value As Boolean)
        _TomandoFoto = value
        If value Then
            AddHandler PictureBox.MouseDown, AddressOf PictureBox_MouseDown
        Else
            RemoveHandler PictureBox.MouseDown, AddressOf PictureBox_MouseDown
        End If
    End Sub

    Public Function IsMouseEnabled() As Boolean
        Return _TomandoFoto
    End Function

    ''' <summary>
    ''' Marks where the click that starts a crop fell.
    ''' </summary>
    Private Sub PictureBox_MouseDown(sender As Object, e As MouseEventArgs)
        _MouseDown = True
        _PuntoClick = e.Location
    End Sub

    Property CuadroFoto() As Rectangle
        Get
            Return _CuadroFoto
        End Get

        Set(ByVal value As Rectangle)
            _CuadroFoto = value
        End Set
    End Property

End Class
End Namespace
