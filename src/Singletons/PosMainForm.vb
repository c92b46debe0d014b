' A DevExpress ribbon form that, when built, creates its keypad, main, accounts and tile-selector
' forms, reads two numeric constants from PrimaryResource and attaches handlers to its buttons and
' ribbon items. Several controls share one handler, so that handler can only tell them apart by
' sender.
Namespace Singletons
Partial Public NotInheritable Class PosMainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend _salesData As KeypadForm = New KeypadForm
    Public Property POS As MainForm3 = New MainForm3
    Public Property POS_Cuentas As AccountsView = New AccountsView
    Public Property POS_Complementos As ProductTileSelectorForm = New ProductTileSelectorForm
    ''' <summary>
    ''' Unlike the properties around it, this and the next one have no initializer and stay Nothing
    ''' until set from outside.
    ''' </summary>
    Public Property POS_Cocina As PurchaseDetailsForm2
    Public Property POS_Entregas As PurchaseDetailForm3
    ''' <summary>
    ''' True for any nonzero constant. It is read once, when the form is built, so later changes to
    ''' the constant are not seen.
    ''' </summary>
    Dim DocumentosNombres As Boolean = PrimaryResource.GetConstant(1206144) <> 0
    Public Property ds As DataSet = New DataSet
    Public Property DefaultNumSuc As Integer = PrimaryResource.GetConstant(1206148)

    ''' <summary>
    ''' Field initializers run before this body, so the child forms already exist before
    ''' InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Handlers are attached after InitializeComponent, so each control named here must be
        ' non-Nothing by then or AddHandler throws.
        AddHandler TextEdit2.Click, AddressOf TextEdit2_Click
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
        AddHandler SimpleButton2.Click, AddressOf SimpleButton2_Click
        AddHandler RibbonControl1.Click, AddressOf RibbonControl1_Click
        ' ItemClick supplies ItemClickEventArgs; VB relaxed delegate conversion lets the
        ' EventArgs-typed handlers be attached.
        AddHandler BarButtonItem1.ItemClick, AddressOf SimpleButton1_Click
        AddHandler BarButtonItem2.ItemClick, AddressOf TextEdit2_Click
        ' SimpleButton44 through SimpleButton53 and BarButtonItem5 all share this handler.
        AddHandler SimpleButton44.Click, AddressOf SimpleButton44_Click
        AddHandler SimpleButton45.Click, AddressOf SimpleButton44_Click
        AddHandler SimpleButton46.Click, AddressOf SimpleButton44_Click
        AddHandler SimpleButton47.Click, AddressOf SimpleButton44_Click
        AddHandler SimpleButton48.Click, AddressOf SimpleButton44_Click
        AddHandler SimpleButton49.Click, AddressOf SimpleButton44_Click
        AddHandler SimpleButton50.Click, AddressOf SimpleButton44_Click
        AddHandler SimpleButton51.Click, AddressOf SimpleButton44_Click
        AddHandler SimpleButton52.Click, AddressOf SimpleButton44_Click
        AddHandler SimpleButton53.Click, AddressOf SimpleButton44_Click
        AddHandler BarButtonItem3.ItemClick, AddressOf SimpleButton2_Click
        ' Although it is named like a Load handler, this method is reached only through this
        ' ribbon item, not through the form's Load event.
        AddHandler BarButtonItem4.ItemClick, AddressOf PosMainForm_Load
        AddHandler BarButtonItem5.ItemClick, AddressOf SimpleButton44_Click
        AddHandler BarButtonItem6.ItemClick, AddressOf RibbonControl1_Click
        AddHandler SimpleButton3.Click, AddressOf SimpleButton3_Click
    End Sub
    Private Sub TextEdit2_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub RibbonControl1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton44_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub PosMainForm_Load(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)
    End Sub

End Class
End Namespace
