Namespace Singletons
''' <summary>
''' Holds the waiter, current group and category, folio and document state as plain properties; the
''' setters accept any value without checks.
''' </summary>
Public NotInheritable Class MainForm3
    ''' <summary>
    ''' The constructor creates one KeypadForm and stores it here, so every caller that reads
    ''' Teclado gets that same instance until the property is assigned a new one.
    ''' </summary>
    Dim _Teclado As KeypadForm
    ''' <summary>
    ''' The two waiter strings start as empty strings in the constructor, so readers get a string
    ''' rather than Nothing before a waiter is assigned.
    ''' </summary>
    Dim _IDMesero As String
    Dim _NombreMesero As String
    ''' <summary>
    ''' _CurrentGrupo, _CurrentCategoria and _FolioComanda are not assigned in the constructor, so
    ''' each stays Nothing until its setter runs.
    ''' </summary>
    Dim _CurrentGrupo As String
    Dim _CurrentCategoria As String
    Dim _FolioComanda As String
    ''' <summary>
    ''' Both integer fields hold 0 after construction, and 0 is what readers get until a setter
    ''' assigns another value.
    ''' </summary>
    Dim _DefaultNumSuc As Integer
    Dim _IDDocumento As Integer
    Dim _ShowProductosOnOpen As Boolean

    ''' <summary>
    ''' The setter only swaps the reference, so a caller that read the earlier KeypadForm still
    ''' holds that earlier instance.
    ''' </summary>
    Public Property Teclado() As KeypadForm
        Get
            Return _Teclado
        End Get
        Set(ByVal value As KeypadForm)
            _Teclado = value
        End Set
    End Property
    Public Property IDMesero() As String
        Get
            Return _IDMesero
        End Get
        Set(ByVal value As String)
            _IDMesero = value
        End Set
    End Property
    Public Property NombreMesero() As String
        Get
            Return _NombreMesero
        End Get
        Set(ByVal value As String)
            _NombreMesero = value
        End Set
    End Property
    Public Property CurrentGrupo() As String
        Get
            Return _CurrentGrupo
        End Get
        Set(ByVal value As String)
            _CurrentGrupo = value
        End Set
    End Property
    Public Property CurrentCategoria() As String
        Get
            Return _CurrentCategoria
        End Get
        Set(ByVal value As String)
            _CurrentCategoria = value
        End Set
    End Property

    ''' <summary>
    ''' The folio is kept as a String, so it comes back exactly as it was assigned, with no numeric
    ''' conversion.
    ''' </summary>
    Public Property FolioComanda() As String
        Get
            Return _FolioComanda
        End Get
        Set(ByVal value As String)
            _FolioComanda = value
        End Set
    End Property

    Public Property DefaultNumSuc() As Integer
        Get
            Return _DefaultNumSuc
        End Get
        Set(ByVal value As Integer)
            _DefaultNumSuc = value
        End Set
    End Property

    Public Property IDDocumento() As Integer
        Get
            Return _IDDocumento
        End Get
        Set(ByVal value As Integer)
            _IDDocumento = value
        End Set
    End Property

    Public Property ShowProductosOnOpen() As Boolean
        Get
            Return _ShowProductosOnOpen
        End Get
        Set(ByVal value As Boolean)
            _ShowProductosOnOpen = value
        End Set
    End Property

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Defaults are assigned before InitializeComponent, so they are already set when the controls
    ''' are built.
    ''' </summary>
    Public Sub New()
        ' The base constructor runs first, so the object is fully built before any property below
        ' is assigned.
        MyBase.New()

        ' A new KeypadForm is created for each MainForm3 instance, before InitializeComponent, so
        ' the keypad exists while the controls are built.
        Teclado = New KeypadForm
        IDMesero = ""
        NombreMesero = ""
        DefaultNumSuc = 0
        IDDocumento = 0
        ShowProductosOnOpen = False

        InitializeComponent()

        ' Handlers are attached only after InitializeComponent, because the WithEvents controls
        ' are Nothing until then and AddHandler on them would throw a NullReferenceException.
        ' Events are wired here rather than with Handles clauses, so removing a line silently
        ' disconnects that event.
        AddHandler Me.FormClosing, AddressOf MainForm3_FormClosing
        ' Load is raised when the form is first shown, after this constructor has returned, so the
        ' defaults set above are already in place for the handler.
        AddHandler Me.Load, AddressOf MainForm3_Load
        AddHandler RibbonControl1.Click, AddressOf RibbonControl1_Click
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler ViewDetalleCompras.FocusedRowChanged, AddressOf ViewDetalleCompras_FocusedRowChanged
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        ' Double-clicking a row that is not focused moves focus on the first click, so
        ' FocusedRowChanged runs before DoubleClick.
        AddHandler ViewCuentas.DoubleClick, AddressOf ViewCuentas_DoubleClick
        AddHandler ViewCuentas.FocusedRowChanged, AddressOf ViewCuentas_FocusedRowChanged
        AddHandler GridViewGrupos.ItemClick, AddressOf GridViewGrupos_ItemClick
        AddHandler GridViewCatagorias.ItemClick, AddressOf GridViewCatagorias_ItemClick
        AddHandler GridViewProductos.ItemClick, AddressOf GridViewProductos_ItemClick
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        ' Clicking a different option raises both Click and SelectedIndexChanged, so both handlers
        ' can run for one action.
        AddHandler RadioGroup1.Click, AddressOf RadioGroup1_Click
        AddHandler RadioGroup1.SelectedIndexChanged, AddressOf RadioGroup1_SelectedIndexChanged
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler SimpleButton2.Click, AddressOf SimpleButton2_Click
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
        AddHandler ImprimirBtn.Click, AddressOf ImprimirBtn_Click
        AddHandler SimpleButton3.Click, AddressOf SimpleButton3_Click
    End Sub

#End Region
    ''' <summary>
    ''' FormClosing runs before the form closes, and setting e.Cancel to True in this handler keeps
    ''' the form open.
    ''' </summary>
    Private Sub MainForm3_FormClosing(sender As Object, e As FormClosingEventArgs)
    End Sub

    ''' <summary>
    ''' Runs once, just before the form first becomes visible.
    ''' </summary>
    Private Sub MainForm3_Load(sender As Object, e As EventArgs)
    End Sub

    Private Sub RibbonControl1_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' For ribbon bar items, e.Item is the item that was clicked, so one handler could serve
    ''' several buttons.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' The event arguments carry both the previous and the new focused row handle, so the handler
    ''' can tell which row was left and which was entered.
    ''' </summary>
    Private Sub ViewDetalleCompras_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' The view raises DoubleClick for the whole view area, and the arguments carry no row, so the
    ''' row has to be taken from the view itself.
    ''' </summary>
    Private Sub ViewCuentas_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub ViewCuentas_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
    End Sub

    ''' <summary>
    ''' The TileView click arguments expose the clicked tile as e.Item, and the group, category and
    ''' product handlers all use this same argument type.
    ''' </summary>
    Private Sub GridViewGrupos_ItemClick(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs)
    End Sub

    Private Sub GridViewCatagorias_ItemClick(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs)
    End Sub

    Private Sub GridViewProductos_ItemClick(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Click is raised even when the option that is already selected is clicked again.
    ''' </summary>
    Private Sub RadioGroup1_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' SelectedIndexChanged is raised only when the selected index really changes, and that
    ''' includes changes made from code.
    ''' </summary>
    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Wired to ImprimirBtn.Click in the constructor, so only that button triggers this handler.
    ''' </summary>
    Private Sub ImprimirBtn_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)
    End Sub

End Class
End Namespace
