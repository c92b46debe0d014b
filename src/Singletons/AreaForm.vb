' Loads the tables for "Areas" on a background worker and merges them into the SYSAVIA dataset
' once the load completes. The constructor routes form, ribbon, editor, grid and timer events to
' handlers, and several events share one handler. Both the Load event and BarButtonItem2 start the
' same load. The properties keep the current row, an edit flag whose setter changes ribbon
' visibility, and a search text that is copied into TextEdit1.
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports ElraDor
Namespace Singletons
Public NotInheritable Class AreaForm

    Private _currentRow As DataRow
    ''' <summary>
    ''' The initializer sets the field directly, so the EditMode setter does not run and no ribbon
    ''' visibility is applied at construction.
    ''' </summary>
    Private _editMode As Boolean = PrimaryResource.GetConstant(244344) <> 0
    Private _searchText As String = ""

    Sub New()

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

        AddHandler Me.Activated, AddressOf PresupuestoControlCat_Activated
        AddHandler Me.FormClosing, AddressOf PresupuestoControlCat_FormClosing
        AddHandler Me.Load, AddressOf PresupuestoControlCat_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        ' Clicking this button reruns the background load through the same routine as Load.
        AddHandler BarButtonItem2.ItemClick, AddressOf PresupuestoControlCat_Load
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler TextEdit1.ButtonClick, AddressOf TextEdit1_ButtonClick
        ' Every change to TextEdit1's value runs the same handler as BarButtonItem5.
        AddHandler TextEdit1.EditValueChanged, AddressOf BarButtonItem5_ItemClick
        ' A double-click on the grid goes to BarButtonItem3's handler.
        AddHandler GridView1.DoubleClick, AddressOf BarButtonItem3_ItemClick
        AddHandler BackgroundWorker1.DoWork, AddressOf BackgroundWorker1_DoWork
        AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted
        ' Each Timer1 tick runs BarButtonItem4's handler.
        AddHandler Timer1.Tick, AddressOf BarButtonItem4_ItemClick

    End Sub

    Public Property CurrentRow() As DataRow
        Get
            Return _currentRow
        End Get
        Set(value As DataRow)
            _currentRow = value
        End Set
    End Property

    Public Property EditMode() As Boolean
        Get
            Return _editMode
        End Get
        Set(value As Boolean)
            _editMode = value
            ' The visibility flag is not taken from value itself. Each branch reads its own
            ' constant from PrimaryResource and passes the result to VisibilitySetter.
            If value Then
                VisibilitySetter.SetVisible(ScreenMembers.GetRibbonControl(Me), PrimaryResource.GetConstant(244124) <> 0)
            Else
                VisibilitySetter.SetVisible(ScreenMembers.GetRibbonControl(Me), PrimaryResource.GetConstant(244128) <> 0)
            End If
        End Set
    End Property

    Public Property SearchText() As String
        Get
            Return _searchText
        End Get
        Set(value As String)
            _searchText = value
            Captions.SetText(ScreenMembers.GetTextEdit1(Me), value)
        End Set
    End Property

    Private Sub PresupuestoControlCat_Activated(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub PresupuestoControlCat_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    Private Sub PresupuestoControlCat_Load(ByVal sender As Object, ByVal e As EventArgs)
        ' RunWorkerAsync throws if the worker is already running. This check drops a request made
        ' during a load instead of queuing it.
        If Not BackgroundWorker1.IsBusy Then BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub TextEdit1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        ' Off the UI thread: the tables the binding sources show, into a DataSet of their own.
        e.Result = LeerTablas("Areas")
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' On failure the exception message becomes the form caption and nothing is merged, so
        ' SYSAVIA keeps its earlier contents.
        If e.Error IsNot Nothing Then
            Me.Text = e.Error.Message
            Exit Sub
        End If
        ' With preserveChanges False, incoming rows overwrite the current values of matching rows.
        ' MissingSchemaAction.Ignore discards tables and columns that SYSAVIA does not already
        ' define.
        SYSAVIA.Merge(CType(e.Result, DataSet), False, MissingSchemaAction.Ignore)
    End Sub

End Class
End Namespace
