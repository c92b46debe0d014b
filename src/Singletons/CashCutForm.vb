Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraPrinting
Imports System.Data.SqlClient
Namespace Singletons
Public Class CashCutForm
    ''' <summary>
    ''' Backing field for IDCorte. It stays 0 until a caller assigns the property, because the
    ''' constructor never sets it.
    ''' </summary>
    Dim _IDCorte As Integer
    ''' <summary>
    ''' Backing field for Localizer. It is Nothing until assigned, so code that reads it must expect
    ''' Nothing on a freshly created form.
    ''' </summary>
    Dim _Localizer As Localizer

    Public Sub New()
        ' This call runs before InitializeComponent, so it receives the form while the
        ' designer-created controls do not exist yet. Moving it below InitializeComponent would
        ' change the state the form is in when it is called.
        ScreenSettings.SetIDCorte(Me, PrimaryResource.GetConstant(1091852))
        InitializeComponent()
        ' Handlers are attached only after InitializeComponent, because the bar items and views
        ' are Nothing until then and AddHandler on them would throw.
        AddHandler Load, AddressOf CashCutForm_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        ' The attach order here has no effect, since each item raises its own ItemClick.
        ' BarButtonItem12 is wired before BarButtonItem11, which matters only when matching lines
        ' to handlers.
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        ' GridView2_ValidateRow declares its argument as plain EventArgs. Visual Basic relaxed
        ' delegate conversion lets AddHandler accept it, but the handler cannot read the
        ' row-specific fields of the event arguments without a cast.
        AddHandler GridView2.ValidateRow, AddressOf GridView2_ValidateRow
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
    End Sub

    ''' <summary>
    ''' This is a plain pass-through with no validation, so any Integer, including zero or a
    ''' negative number, is stored as given.
    ''' </summary>
    Property IDCorte() As Integer
        Get
            Return _IDCorte
        End Get
        Set(ByVal value As Integer)
            _IDCorte = value
        End Set
    End Property
    ''' <summary>
    ''' The property stores the reference as given and accepts Nothing.
    ''' </summary>
    Property Localizer() As Localizer
        Get
            Return _Localizer
        End Get
        Set(ByVal value As Localizer)
            Me._Localizer = value
        End Set
    End Property
    ''' <summary>
    ''' WinForms key preprocessing calls this for keys the focused control does not claim as input
    ''' keys, so the form can react to the help shortcut while focus is on one of its child
    ''' controls.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        Select Case keyData
            ' keyData carries modifier flags, so this matches only the exact key combination.
            Case PrimaryResource.GetConstant(1091328)
                ScreenHelp.OpenHelp(Me)
        End Select
        ' The base result is returned even after opening help, so the key is not consumed and
        ' normal dialog-key handling still runs.
        Return MyBase.ProcessDialogKey(keyData)

    End Function

    ''' <summary>
    ''' This handler is attached to Load in the constructor. It runs once, after all controls exist
    ''' and before the form is first displayed.
    ''' </summary>
    Private Sub CashCutForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView2_ValidateRow(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem13_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
