Namespace Singletons
''' <summary>
''' Sealed with NotInheritable, so no class can derive from it; the ribbon form behaviour comes from
''' the DevExpress RibbonForm base, and the form's own logic lives in the event handlers wired up in
''' the constructor.
''' </summary>
Public NotInheritable Class RequisitionDetailForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Private to this form, and the constructor never assigns it, so it holds its type's default
    ''' until other code sets it.
    ''' </summary>
    Private Historial As HistoryTracker
    ''' <summary>
    ''' A plain field rather than a property, set to False in the constructor, which matches the
    ''' default a Boolean field would have anyway.
    ''' </summary>
    Private HistorialActivo As Boolean

    Public Sub New()
        ' IDDocumento is an Integer, so assigning Nothing stores 0.
        Me.IDDocumento = Nothing
        ' An empty string rather than Nothing, so string members can be called on it before any
        ' real state is assigned without a NullReferenceException.
        Me.EstadoActual = ""
        Me.AllowDocking = True
        Me.IsAuditando = True
        Me.AllowSeleccionarCantidadMayor = False
        ' Starts as an empty string rather than Nothing, like the other String settings in this
        ' block.
        Me.DockManagerFile = ""
        ' Initialised to an empty string so comparisons against the previous scan work on the
        ' first read without a Nothing check.
        Me.LastScanned = ""
        Me.LeyendoScanner = False
        Me.AutoFocusOnScan = False
        Me.AuditoriaConfirmarDialog = True
        Me.AutoGuardado = True
        ' Set explicitly because ScanLotView starts at 1, so an unassigned value would be 0, which
        ' is not a member.
        Me.VisualizacionLotesOnScan = ScanLotView.Detailed
        ' Sequential is 0, so this stores the same value the property would hold if left
        ' unassigned.
        Me.TipoPicking = PickingType.Sequential
        Me.TipoAlmacenVisualizar = ""
        ' The enum member widens to this Integer property, which accepts any Integer, not only
        ' members of the enum.
        Me.TipoMovimientoRequisicion = EnumTiposMovimientoIMporDefinir.Requisicion
        Me.ValidacionCaducidadUbicacionGeneral = ""
        Me.FiltroSeleccionMismoLoteCaducidad = ""
        ' Stores 0.0, the same as a Double's default.
        Me.RedondeaCantidadesSolicitadas = 0.0
        ' Assigned to the backing field directly, since HistorialActivo is a field and not a
        ' property.
        Me.HistorialActivo = False

        ' Defaults above are set before the designer code runs. The handlers below must come after
        ' it, because the control fields are Nothing until InitializeComponent creates them, and
        ' AddHandler on them would throw a NullReferenceException.
        Call InitializeComponent()

        ' Handlers are attached here rather than with Handles clauses. Each AddHandler adds
        ' another subscription, so running this block twice would make every handler fire twice.
        AddHandler Me.Load, AddressOf Me.RequisitionDetailForm_Load
        ' The handler's second parameter is FormClosingEventArgs, so it receives the
        ' closing-specific data for this event.
        AddHandler Me.FormClosing, AddressOf Me.RequisitionDetailForm_FormClosing
        ' Ribbon bar items raise ItemClick rather than Click, and their handlers take the
        ' DevExpress ItemClickEventArgs.
        AddHandler Me.BarButtonItem1.ItemClick, AddressOf Me.BarButtonItem1_ItemClick
        AddHandler Me.BarButtonItem2.ItemClick, AddressOf Me.BarButtonItem2_ItemClick
        ' The handler declares plain EventArgs, so this binds through Visual Basic's relaxed
        ' delegate conversion even where the event passes a more specific argument type; the
        ' handler then sees only EventArgs members unless it casts.
        AddHandler Me.DockManager1.ClosingPanel, AddressOf Me.DockManager1_ClosingPanel
        AddHandler Me.BarButtonItem3.ItemClick, AddressOf Me.BarButtonItem3_ItemClick
        ' Bound the same way as the ClosingPanel handler, with the handler's parameter typed as
        ' plain EventArgs.
        AddHandler Me.GridView2.FocusedRowChanged, AddressOf Me.GridView2_FocusedRowChanged
        AddHandler Me.GridView2.DoubleClick, AddressOf Me.GridView2_DoubleClick
        AddHandler Me.GridView1.DoubleClick, AddressOf Me.GridView1_DoubleClick
        AddHandler Me.BarButtonItem4.ItemClick, AddressOf Me.BarButtonItem4_ItemClick
        AddHandler Me.BarButtonItem5.ItemClick, AddressOf Me.BarButtonItem5_ItemClick
        AddHandler Me.GridView4.DoubleClick, AddressOf Me.GridView4_DoubleClick
        AddHandler Me.BarButtonItem6.ItemClick, AddressOf Me.BarButtonItem6_ItemClick
        AddHandler Me.GridView5.DoubleClick, AddressOf Me.GridView5_DoubleClick
        ' Subscribes to KeyDown on the barcode edit control, so the handler sees every key pressed
        ' there, with the key data in KeyEventArgs.
        AddHandler Me.LectorCodigoBarraEdit.KeyDown, AddressOf Me.LectorCodigoBarraEdit_KeyDown
        AddHandler Me.BarButtonItem7.ItemClick, AddressOf Me.BarButtonItem7_ItemClick
        AddHandler Me.BarButtonItem8.ItemClick, AddressOf Me.BarButtonItem8_ItemClick
        AddHandler Me.BarButtonItem9.ItemClick, AddressOf Me.BarButtonItem9_ItemClick
        AddHandler Me.GridView3.DoubleClick, AddressOf Me.GridView3_DoubleClick
        AddHandler Me.BarButtonItem10.ItemClick, AddressOf Me.BarButtonItem10_ItemClick
        AddHandler Me.BarButtonItem11.ItemClick, AddressOf Me.BarButtonItem11_ItemClick
        AddHandler Me.BarButtonItem12.ItemClick, AddressOf Me.BarButtonItem12_ItemClick
        AddHandler Me.GridView6.DoubleClick, AddressOf Me.GridView6_DoubleClick
        AddHandler Me.BarButtonItem13.ItemClick, AddressOf Me.BarButtonItem13_ItemClick
        AddHandler Me.BarButtonItem14.ItemClick, AddressOf Me.BarButtonItem14_ItemClick
        AddHandler Me.BarButtonItem15.ItemClick, AddressOf Me.BarButtonItem15_ItemClick
        AddHandler Me.BarButtonItem17.ItemClick, AddressOf Me.BarButtonItem17_ItemClick
        ' SimpleButton controls raise the standard Click event with EventArgs, unlike the bar
        ' items above.
        AddHandler Me.SimpleButton1.Click, AddressOf Me.SimpleButton1_Click
        AddHandler Me.BarButtonItem18.ItemClick, AddressOf Me.BarButtonItem18_ItemClick
        AddHandler Me.BarButtonItem19.ItemClick, AddressOf Me.BarButtonItem19_ItemClick
        AddHandler Me.SimpleButton3.Click, AddressOf Me.SimpleButton3_Click
        AddHandler Me.SimpleButton4.Click, AddressOf Me.SimpleButton4_Click
        ' Subscriptions on different items are independent, so the order of these AddHandler calls
        ' does not affect which handler runs for an item.
        AddHandler Me.BarButtonItem16.ItemClick, AddressOf Me.BarButtonItem16_ItemClick
        AddHandler Me.BarButtonItem20.ItemClick, AddressOf Me.BarButtonItem20_ItemClick
        AddHandler Me.BarButtonItem21.ItemClick, AddressOf Me.BarButtonItem21_ItemClick
        AddHandler Me.BarButtonItem22.ItemClick, AddressOf Me.BarButtonItem22_ItemClick
        AddHandler Me.BarButtonItem23.ItemClick, AddressOf Me.BarButtonItem23_ItemClick
    End Sub


#Region " Propiedades "


    ''' <summary>
    ''' An Integer, so it can never hold Nothing; 0 is what a new form reports until a caller
    ''' assigns an ID.
    ''' </summary>
    Public Property IDDocumento As Integer
    Public Property EstadoActual As String
    Public Property AllowDocking As Boolean
    Public Property IsAuditando As Boolean
    Public Property AllowSeleccionarCantidadMayor As Boolean
    Public Property DockManagerFile As String
    ''' <summary>
    ''' Private auto-properties from here through VisualizacionLotesOnScan are readable and writable
    ''' only inside this form.
    ''' </summary>
    Private Property LastScanned As String
    Private Property LeyendoScanner As Boolean
    Private Property AutoFocusOnScan As Boolean
    Private Property AuditoriaConfirmarDialog As Boolean
    Private Property AutoGuardado As Boolean
    ''' <summary>
    ''' Private, so its type may be the Friend enum ScanLotView; a Public property of that type
    ''' would not compile.
    ''' </summary>
    Private Property VisualizacionLotesOnScan As ScanLotView
    ''' <summary>
    ''' Public, which requires PickingType to be Public as well, as it is.
    ''' </summary>
    Public Property TipoPicking As PickingType
    Public Property TipoAlmacenVisualizar As String
    ''' <summary>
    ''' Typed as Integer rather than the enum, so it can store values that name no member of
    ''' EnumTiposMovimientoIMporDefinir.
    ''' </summary>
    Public Property TipoMovimientoRequisicion As Integer
    Public Property ValidacionCaducidadUbicacionGeneral As String
    Public Property FiltroSeleccionMismoLoteCaducidad As String
    Public Property RedondeaCantidadesSolicitadas As Double

#End Region

#Region " Clases "

    ''' <summary>
    ''' Pairs an ID with a DataRow. A new instance holds ID 0 and no row, so drSeleccionado can be
    ''' Nothing.
    ''' </summary>
    Public NotInheritable Class SelectionItem

        ''' <summary>
        ''' Sets the same values the auto-properties would hold by default.
        ''' </summary>
        Public Sub New()
            Me.ID = 0
            Me.drSeleccionado = Nothing
        End Sub

        Public Property ID As Integer
        ''' <summary>
        ''' Holds a reference to a DataRow, and callers must handle Nothing because a new item
        ''' starts without a row.
        ''' </summary>
        Public Property drSeleccionado As DataRow

    End Class

#End Region

#Region " Enumeradores "

    ''' <summary>
    ''' Members start at 1, so the default value 0 of this enum matches no member.
    ''' </summary>
    Friend Enum ScanLotView
        ''' <summary>
        ''' Summary is 1, one less than Detailed, the value the form's constructor selects.
        ''' </summary>
        Summary = 1
        Detailed = 2
    End Enum

    ''' <summary>
    ''' Sequential is 0, the enum's default, so an unassigned PickingType reads as Sequential.
    ''' </summary>
    Public Enum PickingType
        Sequential = 0
        ''' <summary>
        ''' Grouped is 1; any value other than 0 or 1 cast to PickingType names no member.
        ''' </summary>
        Grouped = 1
    End Enum

    Public Enum EnumTiposMovimientoIMporDefinir
        ''' <summary>
        ''' With no explicit value, this first member is 0.
        ''' </summary>
        Requisicion
    End Enum


#End Region

    ''' <summary>
    ''' Runs when Load is raised, which happens before the form is first shown and after the
    ''' constructor has subscribed it.
    ''' </summary>
    Private Sub RequisitionDetailForm_Load(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Runs when FormClosing is raised, while the form is closing.
    ''' </summary>
    Private Sub RequisitionDetailForm_FormClosing(sender As Object, e As FormClosingEventArgs)
    End Sub

    ''' <summary>
    ''' The ItemClickEventArgs passed in exposes the clicked bar item.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub DockManager1_ClosingPanel(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView2_FocusedRowChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub GridView2_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView4_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView5_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Bound through the KeyDown subscription on the barcode edit control, so it runs for each key
    ''' pressed there.
    ''' </summary>
    Private Sub LectorCodigoBarraEdit_KeyDown(sender As Object, e As KeyEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView3_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView6_DoubleClick(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem13_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem15_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem17_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Receives plain EventArgs from the button's Click event.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem18_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem19_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem16_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem20_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem21_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem22_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Like every handler in this class, it has no Handles clause and is reached only through its
    ''' AddHandler call in the constructor.
    ''' </summary>
    Private Sub BarButtonItem23_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
End Class
End Namespace
