Imports DevExpress.XtraEditors
Namespace Singletons
Public NotInheritable Class VisitorAccessForm
    ''' <summary>
    ''' Backing field for ParentDS; stays Nothing until a caller assigns the property.
    ''' </summary>
    Dim ParentDS1 As DataSet
    ''' <summary>
    ''' Backing field for IDEventoCaseta; it is 0 until a caller sets it.
    ''' </summary>
    Dim intIDEventoCaseta As Integer
    ''' <summary>
    ''' Handlers are attached here rather than with Handles clauses, so each runs once per event for
    ''' this instance; adding a second AddHandler for the same event elsewhere would make it run
    ''' twice.
    ''' </summary>
    Public Sub New()

        ' UserLookAndFeel.Default is shared by the whole application, so this skin applies to
        ' every DevExpress form, not only this one. It is set before InitializeComponent so the
        ' controls are built with it.
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle("Monteber Red")
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler Me.VisibleChanged, AddressOf Me.Form_Load
        ' VisibleChanged fires both when the form is shown and when it is hidden, so Form_Load can
        ' run several times per instance, not only on first display.
        AddHandler Me.FormClosing, AddressOf Me.Form_Closing
        AddHandler BarButtonItem1.ItemClick, AddressOf Me.BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf Me.BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf Me.BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf Me.BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf Me.BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf Me.BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf Me.BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf Me.BarButtonItem8_ItemClick

    End Sub
#Region "Properties"
    ''' <summary>
    ''' Keeps the caller's DataSet reference, not a copy.
    ''' </summary>
    Public Property ParentDS() As DataSet
        Get
            Return ParentDS1
        End Get
        Set(ByVal value As DataSet)
            ParentDS1 = value
        End Set
    End Property
    ''' <summary>
    ''' Accepts any Integer, including zero or negative values, with no check.
    ''' </summary>
    Public Property IDEventoCaseta() As Integer
        Get
            Return intIDEventoCaseta
        End Get
        Set(ByVal value As Integer)
            intIDEventoCaseta = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Runs on every visibility change; Me.Visible tells whether the form is being shown or hidden.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' FormClosingEventArgs lets this handler set e.Cancel to keep the form open, and e.CloseReason
    ''' tells user closes from application shutdown.
    ''' </summary>
    Private Sub Form_Closing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    ''' <summary>
    ''' Each of the eight bar buttons has its own handler, wired one-to-one in the constructor.
    ''' </summary>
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

End Class
End Namespace
