Imports System.ComponentModel

Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Namespace Singletons
''' <summary>
''' NotInheritable, so no derived form can add its own handlers for these controls. Every event
''' reaction comes from the private methods in this class, which are wired up in the constructor
''' rather than through Handles clauses.
''' </summary>
Public NotInheritable Class AdministrationForm

#Region "Variables y Propiedades"
        Private myTitle As String

#End Region

#Region "Init"
        ''' <summary>
        ''' The steps run in a fixed order: designer setup, then the two form-level events, then the
        ''' title, then the control events. Each instance attaches its own set of handlers to its
        ''' own controls, so creating a second form adds no handlers to the first one.
        ''' </summary>
        Public Sub New()

            ' Llamada necesaria para el diseñador.
            InitializeComponent()

            ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
            AddHandler Me.Load, AddressOf Form_Load
            ' FormClosing is raised before the form actually closes, so the handler it reaches
            ' still sees every control of the form intact.
            AddHandler Me.FormClosing, AddressOf Form_Closing

            ' The title is built once at construction, and it includes the version read at that
            ' moment.
            myTitle = "DESK ERP - Administración Versión " & ApplicationInfo.Given_Me_Version

            ' Handlers are attached here with AddHandler, not with Handles clauses. A new ribbon
            ' button does nothing until a line is added to this list. This must stay after
            ' InitializeComponent, because the items are Nothing before it.
            AddHandler RibbonControl.Click, AddressOf RibbonControl_Click
            ' Each item must appear once in this list. Attaching the same method twice to one
            ' ItemClick makes it run twice per click, and removing a line leaves that button
            ' without a reaction and without any error.
            AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
            AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
            ' The grid's handler gets only the sender and an EventArgs, with no row or cell in its
            ' signature, so any row it needs must be read from the view itself.
            AddHandler AdvBandedGridView1.DoubleClick, AddressOf AdvBandedGridView1_DoubleClick
            AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
            AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
            AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
            AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
            AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
            AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
            AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
            AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
            AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
            AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
            AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
            AddHandler BarButtonItem17.ItemClick, AddressOf BarButtonItem17_ItemClick
            AddHandler BarButtonItem18.ItemClick, AddressOf BarButtonItem18_ItemClick
            AddHandler BarButtonItem19.ItemClick, AddressOf BarButtonItem19_ItemClick
            AddHandler BarButtonItem20.ItemClick, AddressOf BarButtonItem20_ItemClick
            AddHandler BarButtonItem21.ItemClick, AddressOf BarButtonItem21_ItemClick
            AddHandler BarButtonItem22.ItemClick, AddressOf BarButtonItem22_ItemClick
            AddHandler BarButtonItem23.ItemClick, AddressOf BarButtonItem23_ItemClick
            AddHandler BarButtonItem24.ItemClick, AddressOf BarButtonItem24_ItemClick
            AddHandler BarButtonItem25.ItemClick, AddressOf BarButtonItem25_ItemClick
            AddHandler BarButtonItem26.ItemClick, AddressOf BarButtonItem26_ItemClick
            AddHandler BarButtonItem27.ItemClick, AddressOf BarButtonItem27_ItemClick
            AddHandler BarButtonItem28.ItemClick, AddressOf BarButtonItem28_ItemClick
            AddHandler BarButtonItem29.ItemClick, AddressOf BarButtonItem29_ItemClick
            AddHandler BarButtonItem30.ItemClick, AddressOf BarButtonItem30_ItemClick
            AddHandler BarButtonItem31.ItemClick, AddressOf BarButtonItem31_ItemClick
            AddHandler BarButtonItem33.ItemClick, AddressOf BarButtonItem33_ItemClick
            AddHandler BarButtonItem34.ItemClick, AddressOf BarButtonItem34_ItemClick
            AddHandler BarButtonItem35.ItemClick, AddressOf BarButtonItem35_ItemClick
            AddHandler BarButtonItem36.ItemClick, AddressOf BarButtonItem36_ItemClick
            AddHandler BarButtonItem37.ItemClick, AddressOf BarButtonItem37_ItemClick
            AddHandler BarButtonItem38.ItemClick, AddressOf BarButtonItem38_ItemClick
            AddHandler BarButtonItem39.ItemClick, AddressOf BarButtonItem39_ItemClick
            AddHandler BarButtonItem41.ItemClick, AddressOf BarButtonItem41_ItemClick
            AddHandler BarButtonItem42.ItemClick, AddressOf BarButtonItem42_ItemClick
            AddHandler BarButtonItem43.ItemClick, AddressOf BarButtonItem43_ItemClick
            AddHandler BarButtonItem44.ItemClick, AddressOf BarButtonItem44_ItemClick
            AddHandler BarButtonItem46.ItemClick, AddressOf BarButtonItem46_ItemClick
            AddHandler BarButtonItem47.ItemClick, AddressOf BarButtonItem47_ItemClick
            AddHandler BarButtonItem48.ItemClick, AddressOf BarButtonItem48_ItemClick
            ' The list is not in numeric order: item 11 follows 48 here, and 32, 40, 45 and 60
            ' come later still. Search the whole list before assuming a button has no handler.
            AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
            AddHandler BarButtonItem49.ItemClick, AddressOf BarButtonItem49_ItemClick
            AddHandler BarButtonItem51.ItemClick, AddressOf BarButtonItem51_ItemClick
            AddHandler BarButtonItem50.ItemClick, AddressOf BarButtonItem50_ItemClick
            AddHandler BarButtonItem32.ItemClick, AddressOf BarButtonItem32_ItemClick
            AddHandler BarButtonItem52.ItemClick, AddressOf BarButtonItem52_ItemClick
            AddHandler BarButtonItem53.ItemClick, AddressOf BarButtonItem53_ItemClick
            AddHandler BarButtonItem54.ItemClick, AddressOf BarButtonItem54_ItemClick
            ' TokenGato_ValidateToken is declared with a plain EventArgs parameter. Visual Basic's
            ' relaxed delegate conversion lets AddHandler bind it to this event even if the event
            ' passes a more specific argument type, but the handler can then read only what
            ' EventArgs exposes.
            AddHandler TokenGato.ValidateToken, AddressOf TokenGato_ValidateToken
            AddHandler TokenGato.KeyDown, AddressOf TokenGato_KeyDown
            ' Both token editors share the same validation and key handlers, so any change to
            ' those handlers affects both.
            AddHandler TokenComa.ValidateToken, AddressOf TokenGato_ValidateToken
            AddHandler TokenComa.KeyDown, AddressOf TokenGato_KeyDown
            AddHandler BarButtonItem55.ItemClick, AddressOf BarButtonItem55_ItemClick
            ' This second grid view uses its own handler, separate from
            ' AdvBandedGridView1_DoubleClick, so the two grids can react differently to a double
            ' click.
            AddHandler GridView4.DoubleClick, AddressOf GridView4_DoubleClick
            ' The two dock panels each get their own Click handler, so their behavior can differ
            ' even though both signatures are identical.
            AddHandler DockPanel1.Click, AddressOf DockPanel1_Click
            AddHandler DockPanel2.Click, AddressOf DockPanel2_Click
            AddHandler BarButtonItem56.ItemClick, AddressOf BarButtonItem56_ItemClick
            AddHandler BarButtonItem57.ItemClick, AddressOf BarButtonItem57_ItemClick
            AddHandler BarButtonItem58.ItemClick, AddressOf BarButtonItem58_ItemClick
            AddHandler BarButtonItem40.ItemClick, AddressOf BarButtonItem40_ItemClick
            AddHandler BarButtonItem59.ItemClick, AddressOf BarButtonItem59_ItemClick
            AddHandler BarButtonItem45.ItemClick, AddressOf BarButtonItem45_ItemClick
            ' A new handler can go anywhere in this list. The order of AddHandler calls across
            ' different items does not affect which method runs for a given item.
            AddHandler BarButtonItem60.ItemClick, AddressOf BarButtonItem60_ItemClick

        End Sub
#End Region

#Region "Lazy Load Images to Improve Load Time"
        ''' <summary>
        ''' Runs on a BackgroundWorker thread. It is Shared and builds a new editor, so it never
        ''' touches this form's controls.
        ''' </summary>
        Private Shared Sub OnImageLoadWork(ByVal sender As Object, e As System.ComponentModel.DoWorkEventArgs)
            ' TryCast returns Nothing instead of throwing when the argument has another type, so
            ' the If below is the only guard this worker needs against a wrong argument.
            Dim RepositorySM = TryCast(e.Argument, SvgImageCollection)

            ' Any argument that is not an SvgImageCollection, including Nothing, leaves e.Result
            ' as Nothing, so the completion side must check for it.
            If RepositorySM IsNot Nothing Then

                ' A fresh editor is built on every run. Two workers started with the same
                ' collection therefore each produce their own editor, and both editors share that
                ' one image collection through SmallImages.
                Dim Repository As New RepositoryItemImageComboBox
                ' The image indexes given to the items below are looked up in this collection, so
                ' it must be the same one the keys come from.
                Repository.SmallImages = RepositorySM

                'Fill items
                For Each Item As String In RepositorySM.Keys
                    ' Index is the key's position in the collection. For example, the third key
                    ' gets 2. Reordering or inserting images in the collection shifts the values
                    ' of every later item.
                    Dim Index As Integer = RepositorySM.Keys.ToList.IndexOf(Item)
                    ' The same number is used as the item value and the image index. A stored
                    ' value therefore selects the image at that position and nothing else.
                    Repository.Items.Add(Item, Index, Index)
                Next

                ' The result is only set after every key has been added, so the caller gets either
                ' a complete editor or Nothing.
                e.Result = Repository
            End If
        End Sub

#End Region

        ''' <summary>
        ''' Attached to Load in the constructor. It runs once, before the form is first displayed,
        ''' after the constructor and InitializeComponent have finished.
        ''' </summary>
        Private Sub Form_Load(ByVal sender As Object, ByVal e As EventArgs)
        End Sub

        ''' <summary>
        ''' Receives FormClosingEventArgs, whose Cancel and CloseReason properties are available
        ''' when deciding whether the close goes ahead.
        ''' </summary>
        Private Sub Form_Closing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
        End Sub

        ''' <summary>
        ''' Bound to the ribbon control's own Click event, not to the ItemClick events of its
        ''' buttons. Button clicks reach the BarButtonItem handlers below instead.
        ''' </summary>
        Private Sub RibbonControl_Click(ByVal sender As Object, ByVal e As EventArgs)
        End Sub

        ''' <summary>
        ''' Every ItemClick handler receives the DevExpress ItemClickEventArgs, whose Item and Link
        ''' properties identify the bar item that was clicked and the link it was clicked through.
        ''' </summary>
        Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        ''' <summary>
        ''' Reached by AdvBandedGridView1's DoubleClick. The sender is that view, passed as Object,
        ''' so it must be cast before it can be used as a grid view.
        ''' </summary>
        Private Sub AdvBandedGridView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
        End Sub

        ''' <summary>
        ''' BarButtonItem4 is attached before BarButtonItem3 in the constructor. Each has its own
        ''' method, so that order changes nothing.
        ''' </summary>
        Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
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

        Private Sub BarButtonItem13_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem14_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem17_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem18_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem19_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem20_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem21_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem22_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem23_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem24_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem25_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem26_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem27_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem28_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem29_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem30_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem31_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        ''' <summary>
        ''' BarButtonItem33 follows 31 here. The handler for 32 sits further down, in the order the
        ''' constructor attaches it.
        ''' </summary>
        Private Sub BarButtonItem33_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem34_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem35_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem36_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem37_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem38_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem39_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem41_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem42_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem43_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem44_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem46_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem47_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem48_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        ''' <summary>
        ''' Named for item 11 but placed after 48, matching where the constructor attaches it.
        ''' </summary>
        Private Sub BarButtonItem11_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem49_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem51_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem50_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        ''' <summary>
        ''' BarButtonItem32's handler, placed after 50 to match the constructor's order.
        ''' </summary>
        Private Sub BarButtonItem32_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem52_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem53_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem54_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        ''' <summary>
        ''' Shared by TokenGato and TokenComa. The sender is whichever editor raised ValidateToken,
        ''' so code that must differ per editor has to compare sender with those two fields.
        ''' </summary>
        Private Sub TokenGato_ValidateToken(ByVal sender As Object, ByVal e As EventArgs)
        End Sub

        ''' <summary>
        ''' KeyEventArgs exposes the pressed key and its modifiers. The editor that raised the event
        ''' is available only through sender, because both token editors reach this one method.
        ''' </summary>
        Private Sub TokenGato_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        End Sub

        Private Sub BarButtonItem55_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        ''' <summary>
        ''' Handler for the second grid view's DoubleClick. Like the banded grid's handler, it
        ''' receives only the sender and an EventArgs.
        ''' </summary>
        Private Sub GridView4_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
        End Sub

        ''' <summary>
        ''' Bound to DockPanel1's Click. DockPanel2 has its own method below with the same
        ''' signature, so the two panels never share a handler.
        ''' </summary>
        Private Sub DockPanel1_Click(ByVal sender As Object, ByVal e As EventArgs)
        End Sub

        Private Sub DockPanel2_Click(ByVal sender As Object, ByVal e As EventArgs)
        End Sub

        Private Sub BarButtonItem56_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem57_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem58_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        ''' <summary>
        ''' BarButtonItem40 is attached near the end of the constructor list, after 58, so its
        ''' method sits here too.
        ''' </summary>
        Private Sub BarButtonItem40_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        Private Sub BarButtonItem59_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        ''' <summary>
        ''' The same applies to BarButtonItem45, which is attached after 59.
        ''' </summary>
        Private Sub BarButtonItem45_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

        ''' <summary>
        ''' This is the final ItemClick handler in the wiring list. Like every other ItemClick
        ''' method here, it is raised on the UI thread, so unlike OnImageLoadWork it may touch the
        ''' form's controls directly.
        ''' </summary>
        Private Sub BarButtonItem60_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub

    End Class
End Namespace
