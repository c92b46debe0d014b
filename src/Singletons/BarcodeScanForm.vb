' Defines a form that exposes product, lot, quantity and barcode settings as public properties
' with defaults. The constructor first builds the designer controls, then passes several of them
' to helper routines such as WriteEnableTextBox and TranslateC, sets the icon and permissions, and
' finally attaches one handler per control event. Every handler is private to this class and is
' reached only through those AddHandler subscriptions, since none uses a Handles clause.
Namespace Singletons
Public NotInheritable Class BarcodeScanForm


    Public Sub New()


        ' Llamada necesaria para el diseñador.
        InitializeComponent()


        ' This is a shared property, so switching the check off affects every control in the
        ' process, not just this form; controls touched from a non-UI thread no longer raise the
        ' debug-time cross-thread exception.
        System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Call WriteEnableTextBox(Me.CodigoBarraEdit, vbNullString)
        Call WriteEnableTextBox(Me.CantidadEdit, vbNullString)
        Call Default_Icon(Me)
        Call TranslateC(Me, "Cantidad", Me.LabelControl2)
        Call TranslateC(Me, "Cantidad requerida:", Me.CantidadRequeridaLbl)
        Call WriteEnableTextBox(Me.CantidadMaximaLbl)
        Call TranslateBarManager(Me, XTRAFORM)
        ' Both labels receive the same CBARRA key, so they are given identical text.
        Call TranslateC(Me, CBARRA, Me.LabelControl3)
        Call TranslateC(Me, CBARRA, Me.LabelControl1)
        Call AsignarPermisos(Me, False)
        Call WriteEnableTextBox(Me.NombreProductoLbl)

        ' Subscribing only after the setup calls means none of these handlers can run while the
        ' helpers above change the controls; each subscription is made once per instance, so
        ' adding the same handler again elsewhere would make it fire twice per event.
        AddHandler Me.Load, AddressOf BarcodeScanForm_Load
        AddHandler Me.FormClosing, AddressOf BarcodeScanForm_FormClosing
        AddHandler Me.CodigoBarraEdit.KeyDown, AddressOf CodigoBarraEdit_KeyDown
        AddHandler Me.CantidadEdit.EditValueChanged, AddressOf CantidadEdit_EditValueChanged
        AddHandler Me.BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler Me.BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler Me.SimpleButton1.Click, AddressOf SimpleButton1_Click
        AddHandler Me.SimpleButton2.Click, AddressOf SimpleButton2_Click
        AddHandler Me.SimpleButton3.Click, AddressOf SimpleButton3_Click
        AddHandler Me.SimpleButton4.Click, AddressOf SimpleButton4_Click
        AddHandler Me.SimpleButton5.Click, AddressOf SimpleButton5_Click
        AddHandler Me.SimpleButton6.Click, AddressOf SimpleButton6_Click
        AddHandler Me.SimpleButton7.Click, AddressOf SimpleButton7_Click
        AddHandler Me.SimpleButton8.Click, AddressOf SimpleButton8_Click
        AddHandler Me.LabelControl3.Click, AddressOf LabelControl3_Click
        AddHandler Me.LabelControl1.Click, AddressOf LabelControl1_Click
        AddHandler Me.BarCodeControl2.Click, AddressOf BarCodeControl2_Click
        AddHandler Me.BarCodeControl1.Click, AddressOf BarCodeControl1_Click

    End Sub
    ''' <summary>
    ''' The string properties start as "" rather than Nothing, so reading one before it is assigned
    ''' gives an empty string.
    ''' </summary>
    Public Property IDProducto As String = ""
    Public Property NombreProducto As String = ""
    Public Property LoteCaducidad As String = ""
    ''' <summary>
    ''' The Double and Boolean properties have no initializer, so they start at 0 and False.
    ''' </summary>
    Public Property CantidadMaxima As Double
    Public Property DefaultValue As Double
    Public Property ForzarLecturaUnoAUno As Boolean
    Public Property CantidadRequerida As Double
    Public Property CantidadRequeridaStr As String = ""
    Public Property ForzarPrimeraLectura As Boolean
    Public Property ForzarPrimeraLecturaLastScanned As String = ""
    Public Property CantidadLeida As Double
    Private _indicador As Boolean
    ''' <summary>
    ''' Both default codes are ordinary strings with public setters, so whoever creates the form can
    ''' replace them.
    ''' </summary>
    Public Property CodigoBarraTerminar As String = "999"
    Public Property CodigoBarraCancelar As String = "000"

    ''' <summary>
    ''' Load arrives here, but the body has no statements, so the values set by the constructor and
    ''' the properties stay as they are.
    ''' </summary>
    Private Sub BarcodeScanForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarcodeScanForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    ''' <summary>
    ''' KeyDown keys are neither inspected nor marked handled here, so the editor keeps processing
    ''' them normally.
    ''' </summary>
    Private Sub CodigoBarraEdit_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
    End Sub

    Private Sub CantidadEdit_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Each SimpleButton click handler receives the button as sender and has no statements.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub SimpleButton4_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub SimpleButton5_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub SimpleButton6_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub SimpleButton7_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub SimpleButton8_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub LabelControl3_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub LabelControl1_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarCodeControl2_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Clicks on the barcode controls and the two labels are routed here by the constructor and
    ''' likewise run no statements.
    ''' </summary>
    Private Sub BarCodeControl1_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
End Class
End Namespace
