' Defines a ribbon-style form. Its constructor sets the caption and the skinning switch from
' resource lookups, builds the designer controls, and then attaches click handlers to ten bar
' buttons and a selection handler to one combo box. Four public properties wrap plain backing
' fields, so callers can store state on the form and read it back unchanged.
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraLayout

Namespace Singletons
Partial Public NotInheritable Class ImportsForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' The backing fields are read and written only through the matching public properties, with no
    ''' validation or change notification, so Nothing and empty strings are stored as given.
    ''' </summary>
    Private _statusA As HistoryTracker
    Private _layoutBase As String
    Private _currentLayoutName As String
    Private _cancelarProceso As Boolean


    Sub New()

        ' The caption joins a resource string, looked up by numeric id, with the application's
        ' title suffix.
        Text = SecondaryResource.GetString2(1507612) & ApplicationInfo.GetTitleSuffix()

        Name = ""

        ' Skinning is allowed only when the resource constant is nonzero; a value of 0 turns it
        ' off.
        AllowFormSkin = PrimaryResource.GetConstant(563796) <> 0

        ' This call is required by the designer.
        InitializeComponent()

        ' InitializeComponent must run before these lines because it creates the controls; wiring
        ' them earlier would dereference Nothing. Each AddHandler runs once per instance, and
        ' attaching a handler a second time would make it fire twice per event.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler ComboBoxEdit1.SelectedIndexChanged, AddressOf ComboBoxEdit1_SelectedIndexChanged
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick

    End Sub

    Public Property StatusA As HistoryTracker
        Get
            Return _statusA
        End Get
        Set(value As HistoryTracker)
            _statusA = value
        End Set
    End Property

    Public Property LayoutBase As String
        Get
            Return _layoutBase
        End Get
        Set(value As String)
            _layoutBase = value
        End Set
    End Property

    Public Property CurrentLayoutName As String
        Get
            Return _currentLayoutName
        End Get
        Set(value As String)
            _currentLayoutName = value
        End Set
    End Property


    ''' <summary>
    ''' Setting this flag only stores the Boolean and triggers no other action in this class.
    ''' </summary>
    Public Property CancelarProceso As Boolean
        Get
            Return _cancelarProceso
        End Get
        Set(value As Boolean)
            _cancelarProceso = value
        End Set
    End Property

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
End Class
End Namespace
