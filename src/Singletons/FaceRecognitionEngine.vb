' A DevExpress ribbon form that declares an authorization event carrying an integer ID and an
' entry/exit enum, and fills its settings from PrimaryResource.GetConstant. The constructor builds
' the designer controls, then attaches the timer tick and four ribbon button handlers.
Namespace Singletons
Public NotInheritable Class FaceRecognitionEngine
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Event AutenticidadValida(ByVal IDAutorizado As Integer)
    ''' <summary>
    ''' Values are explicit, so the cast from an integer constant maps 1 to Entrada and 2 to Salida;
    ''' any other integer still casts without error.
    ''' </summary>
    Public Enum ModuloConsulta
        Entrada = 1
        Salida = 2
    End Enum
    ''' <summary>
    ''' Auto lets the runtime choose the ANSI or Unicode entry point; DeleteObject frees a GDI
    ''' handle and returns False on failure.
    ''' </summary>
    Declare Auto Function DeleteObject Lib "gdi32.dll" (ByVal p0 As IntPtr) As Boolean
    ''' <summary>
    ''' Handlers must be attached after InitializeComponent, because the timer and buttons are
    ''' created there.
    ''' </summary>
    Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

        AddHandler Timer1.Tick, AddressOf Timer1_Tick
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
    End Sub

    Public Property ID As Integer = PrimaryResource.GetConstant(299056)
    Public Property Modulo As ModuloConsulta = CType(PrimaryResource.GetConstant(299060), ModuloConsulta)
    Private Intentos As Integer
    ''' <summary>
    ''' Each Boolean here is True only when the looked-up constant is non-zero.
    ''' </summary>
    Private Capturando As Boolean = PrimaryResource.GetConstant(299064) <> 0
    Public Property SaveNowImage As Boolean
    Public Property VecesSonreir As Integer = PrimaryResource.GetConstant(299068)
    Public Property VecesSonreido As Integer = PrimaryResource.GetConstant(299072)
    Public Property Serio As Boolean = PrimaryResource.GetConstant(299076) <> 0

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
