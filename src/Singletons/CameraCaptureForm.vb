' Lets the user crop a fixed-size region out of the picture in PictureEdit1 and show it in
' PictureEdit2. A mouse press on the first picture stores the corner, and the crop button later
' reads that stored point. If no press has happened yet, the corner is still Point.Empty, so the
' crop starts at the image origin. The constructor attaches every bar-button and picture handler.
Imports System
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTab
Imports DevExpress.XtraBars

Namespace Singletons
Partial Public NotInheritable Class CameraCaptureForm


    ''' <summary>
    ''' InitializeComponent must run first, because the controls it creates are the ones whose
    ''' events are hooked below.
    ''' </summary>
    Sub New()

        InitializeComponent()

        AddHandler MyBase.FormClosing, AddressOf CameraCaptureForm_FormClosing
        AddHandler MyBase.Load, AddressOf CameraCaptureForm_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf modo_Click
        AddHandler PictureEdit1.MouseDown, AddressOf PictureEdit1_MouseDown
        AddHandler PictureEdit2.Click, AddressOf PictureEdit2_Click
        AddHandler BarButtonItem3.ItemClick, AddressOf editarlinea
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf RecortarImagenSeleccionada_Click

    End Sub


    Dim PathPerfil As String = System.Windows.Forms.SystemInformation.UserName
    Dim ValorSlider As Int32

    ''' <summary>
    ''' Only the Size of this rectangle is used by the crop, and its Location is ignored. Left at
    ''' its default, the size is zero, so the crop exits without changing PictureEdit2.
    ''' </summary>
    Public Property TamañoFijoRecorte() As Rectangle

    Public Property AutoStartCamara() As Boolean = PrimaryResource.GetConstant(1154272) <> 0

    Dim mx As Int32
    Dim my_ As Int32
    Dim mw As Int32
    Dim mh As Int32
    Dim startselpx As Int32
    Dim startselpy As Int32
    Dim screencropimage As Bitmap
    Public BorderPen As Pen
    Public BorderWidth As Int32 = PrimaryResource.GetConstant(1154276)
    Public BorderDashStyle As DashStyle = CType(PrimaryResource.GetConstant(1154280), DashStyle)
    Public BorderColor As Color = ColorDefaults.GetColor()

    Dim clickInicio As Point

    Private Sub CameraCaptureForm_FormClosing(sender As Object, e As FormClosingEventArgs)
    End Sub

    Private Sub CameraCaptureForm_Load(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs)
    End Sub

    Private Sub modo_Click(sender As Object, e As ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' The click on the captured picture marks the corner of the part to crop.
    ''' </summary>
    Private Sub PictureEdit1_MouseDown(sender As Object, e As MouseEventArgs)
        ' startselpx and startselpy keep the same coordinates as separate integers.
        clickInicio = e.Location
        startselpx = e.X
        startselpy = e.Y
    End Sub

    Private Sub PictureEdit2_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub editarlinea(sender As Object, e As ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Copies the part of the captured picture that starts at the marked corner, of the fixed crop
    ''' size, to the second picture.
    ''' </summary>
    Private Sub RecortarImagenSeleccionada_Click(sender As Object, e As ItemClickEventArgs)
        Dim imagen As Image = PictureEdit1.Image
        If imagen Is Nothing Then Return
        ' Example: for a 640x480 image, a click at (600,450) and a 100x100 size, the area
        ' (600,450,100,100) is clipped to (600,450,40,30).
        Dim area As New Rectangle(clickInicio, TamañoFijoRecorte.Size)
        area.Intersect(New Rectangle(Point.Empty, imagen.Size))
        ' A click outside the image bounds, or a zero crop size, leaves an empty intersection.
        If area.Width = 0 OrElse area.Height = 0 Then Return
        screencropimage = New Bitmap(area.Width, area.Height)
        Using g As Graphics = Graphics.FromImage(screencropimage)
            ' The source rectangle is in pixels and the destination matches its size at the
            ' origin, so pixels are copied one to one without scaling.
            g.DrawImage(imagen, New Rectangle(Point.Empty, area.Size), area, GraphicsUnit.Pixel)
        End Using
        PictureEdit2.Image = screencropimage
    End Sub

End Class
End Namespace
