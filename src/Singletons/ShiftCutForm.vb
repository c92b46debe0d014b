Imports DevExpress.Map
Imports DevExpress.Printing.Dialog
Imports System.Math
Imports DevExpress.Utils.Filtering
Imports ElraDor.GasDS
Imports DevExpress.XtraCharts.ModelView
Imports DevExpress.CodeParser
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraEditors
Imports DevExpress.Map.Kml.Model
Imports System.Data.SqlClient
Imports DevExpress.Utils.Menu
Imports ElraDor.detalle_compr_DS
Imports ElraDor.MbDataSet
Imports System.Security.AccessControl
Imports DevExpress.XtraSpreadsheet.Model
Imports DevExpress.Utils.VisualEffects
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlTypes
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.Office.Utils
Namespace Singletons
Partial Class ShiftCutForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Values are fixed explicitly because TipoCorte is cast from an integer. CType does not
    ''' validate, so any number other than 0 or 1 still becomes a CutType.
    ''' </summary>
    Public Enum CutType
        ''' <summary>
        ''' Partial is bracketed because it is a Visual Basic keyword; the brackets let it be used
        ''' as a member name.
        ''' </summary>
        [Partial] = 0
        Total = 1
    End Enum

    ''' <summary>
    ''' Field initializers run before the Sub New body and before InitializeComponent, so these
    ''' values cannot depend on any control.
    ''' </summary>
    Dim ID As String = GarveRen.getKey(a.p.c(93, 24, 14), b.d.j())
    Public Property IDDocumento As Integer = a.p.d(827180, 24, 42)
    ''' <summary>
    ''' IDDocumento and TipoCorte are public auto-implemented properties, so the values set by these
    ''' initializers are only defaults that a caller can overwrite after construction and before
    ''' Load runs.
    ''' </summary>
    Public Property TipoCorte As CutType = CType(a.p.d(827184, 24, 43), CutType)
    ''' <summary>
    ''' Each form instance creates its own empty DataSet with no tables, so tables must be added
    ''' before any code reads from it.
    ''' </summary>
    Dim DS As DataSet = New DataSet
    Dim Productos As ProductDataStore = New ProductDataStore
    ''' <summary>
    ''' LookupsDinamicos has no initializer, so it stays Nothing until a caller assigns it, and code
    ''' that reads it must allow for that.
    ''' </summary>
    Public Property LookupsDinamicos As GridBindingHolder

    ''' <summary>
    ''' InitializeComponent must run first because it creates the controls used by the AddHandler
    ''' lines below; attaching to a control that is still Nothing throws a NullReferenceException.
    ''' </summary>
    Sub New()
        InitializeComponent()
        ' Handlers are attached with AddHandler rather than Handles clauses, so removing one of
        ' these lines silently disconnects that event.
        AddHandler Me.FormClosing, AddressOf ShiftCutForm_FormClosing
        AddHandler Me.Load, AddressOf ShiftCutForm_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler GridView1.RowUpdated, AddressOf GridView1_RowUpdated
        ' The ValidateRow handlers declare their argument as EventArgs; Visual Basic relaxed
        ' delegate conversion lets AddressOf bind them anyway, but they must cast e to reach
        ' row-specific members.
        AddHandler GridView1.ValidateRow, AddressOf GridView1_ValidateRow
        ' GridView3 and GridVCreditos share one RowUpdated handler, while GridView1 and GridView4
        ' have their own.
        AddHandler GridView3.RowUpdated, AddressOf GridViews_RowUpdated
        AddHandler GridView3.ValidateRow, AddressOf GridView3_ValidateRow
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        ' Because GridVCreditos and GridView3 share GridViews_RowUpdated, that handler must
        ' inspect sender to tell which view raised the event.
        AddHandler GridVCreditos.RowUpdated, AddressOf GridViews_RowUpdated
        AddHandler GridVCreditos.ValidateRow, AddressOf GridVCreditos_ValidateRow
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler GridView4.RowUpdated, AddressOf GridView4_RowUpdated
        AddHandler GridView4.ValidateRow, AddressOf GridView4_ValidateRow
    End Sub

    ''' <summary>
    ''' FormClosing is raised before the form closes, and setting e.Cancel to True here keeps the
    ''' form open.
    ''' </summary>
    Private Sub ShiftCutForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    ''' <summary>
    ''' Load is raised once, the first time the form is shown, which is after the constructor and
    ''' any property assignments the caller makes.
    ''' </summary>
    Private Sub ShiftCutForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' RowUpdated handlers also declare EventArgs, so they need the same cast as ValidateRow before
    ''' they can read row data.
    ''' </summary>
    Private Sub GridView1_RowUpdated(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GridView1_ValidateRow(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GridViews_RowUpdated(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GridView3_ValidateRow(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridVCreditos_ValidateRow(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView4_RowUpdated(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GridView4_ValidateRow(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

End Class
End Namespace
