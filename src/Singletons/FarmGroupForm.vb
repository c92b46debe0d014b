' A grid screen that loads its rows in the background and can also serve as a picker that returns
' one row. F5, caught in ProcessDialogKey, starts BackgroundWorker1 unless a load is already
' running. DoWork reads three tables into a separate DataSet. RunWorkerCompleted then either
' merges that DataSet into DSFarm or shows the error in the window title. When IsDialog is True, a
' double-click stores the focused row in drSelected and ends the form with OK, so a caller sets
' IsDialog before showing the form and reads drSelected afterwards.
Namespace Singletons
Public NotInheritable Class FarmGroupForm

    ''' <summary>
    ''' Defaults to False, so a double-click on the grid selects nothing unless the caller turns
    ''' picker mode on before showing the form.
    ''' </summary>
    Private _IsDialog As Boolean = False
    Public Property IsDialog() As Boolean
        Get
            Return _IsDialog
        End Get
        Set(ByVal value As Boolean)
            _IsDialog = value
        End Set
    End Property

    ''' <summary>
    ''' Set only by GridView1_DoubleClick in picker mode. Otherwise it stays Nothing or keeps
    ''' whatever the caller assigned.
    ''' </summary>
    Private _drSelected As DataRow
    Public Property drSelected() As DataRow
        Get
            Return _drSelected
        End Get
        Set(ByVal value As DataRow)
            _drSelected = value
        End Set
    End Property

    ''' <summary>
    ''' Typed as Object and starting as DBNull.Value, so it can hold either a real rate or the
    ''' ADO.NET null marker. That lets the value go into a DataRow column without a Nothing check.
    ''' </summary>
    Private _TasaIVADefault As Object = DBNull.Value
    Public Property TasaIVADefault() As Object
        Get
            Return _TasaIVADefault
        End Get
        Set(ByVal value As Object)
            _TasaIVADefault = (value)
        End Set
    End Property

    Public Sub New()
        InitializeComponent()
        ' Handlers are attached here, after InitializeComponent has created the controls;
        ' referencing a control before that call would throw a NullReferenceException. Each
        ' AddHandler runs once per instance, so attaching the same handler again elsewhere would
        ' make it fire twice.
        AddHandler IDLineaLookUpEdit.EditValueChanged, AddressOf IDLineaLookUpEdit_EditValueChanged
        AddHandler IDLineaLookUpEdit.Validated, AddressOf Field_Validated
        AddHandler IDSalLookUpEdit.Validated, AddressOf Field_Validated
        AddHandler IDFormaLookUpEdit.EditValueChanged, AddressOf IDFormaLookUpEdit_EditValueChanged
        AddHandler IDFormaLookUpEdit.Validated, AddressOf Field_Validated
        AddHandler IDGramajeLookUpEdit.Validated, AddressOf Field_Validated
        AddHandler IDGobernadorLookUpEdit.Properties.ButtonClick, AddressOf IDGobernadorLookUpEdit_ButtonClick
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler GridControl1.KeyDown, AddressOf GridControl1_KeyDown
        AddHandler GridView1.DoubleClick, AddressOf GridView1_DoubleClick
        AddHandler GridLookUpEdit2.EditValueChanged, AddressOf GridLookUpEdit2_EditValueChanged
        AddHandler GridLookUpEdit1.EditValueChanged, AddressOf GridLookUpEdit1_EditValueChanged
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        AddHandler IDEntidadTextEdit.Validated, AddressOf Field_Validated
        ' PrecioPublico and TasaIVAButtonEdit (attached below) share Precio_Validated, so leaving
        ' either editor goes through the same handler.
        AddHandler PrecioPublico.Validated, AddressOf Precio_Validated
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BackgroundWorker1.DoWork, AddressOf BackgroundWorker1_DoWork
        AddHandler BackgroundWorker1.ProgressChanged, AddressOf BackgroundWorker1_ProgressChanged
        AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler TasaIVAButtonEdit.ButtonClick, AddressOf TasaIVAButtonEdit_ButtonClick
        AddHandler TasaIVAButtonEdit.Validated, AddressOf Precio_Validated
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler TagDataButtonEdit.Validated, AddressOf Field_Validated
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem12.ItemClick, AddressOf BarButtonItem12_ItemClick
    End Sub

    ''' <summary>
    ''' Intercepts F5 before the focused control sees it, so a refresh works from any field on the
    ''' form.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        Select Case keyData
            Case Keys.F5

                Call bbiSearch_ItemClick()
               
            Case Else

            
        End Select

        ' Reached for every key, F5 included, so the base class still does its normal dialog-key
        ' handling after the load has started.
        Return MyBase.ProcessDialogKey(keyData)

    End Function

    Private Sub bbiSearch_ItemClick()
        ' RunWorkerAsync throws InvalidOperationException while the worker is running. The IsBusy
        ' check makes a repeated F5 during a load do nothing instead.
        If Not BackgroundWorker1.IsBusy Then BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub IDLineaLookUpEdit_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub Field_Validated(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub IDFormaLookUpEdit_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub IDGobernadorLookUpEdit_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridControl1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
    End Sub

    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
        ' As a dialog the screen hands the focused group back to its caller.
        If IsDialog AndAlso GridView1.GetFocusedDataRow() IsNot Nothing Then
            drSelected = GridView1.GetFocusedDataRow()
            ' On a form opened with ShowDialog, setting DialogResult closes it. The caller's
            ' ShowDialog then returns OK, and drSelected already holds the row.
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub GridLookUpEdit2_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GridLookUpEdit1_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub Precio_Validated(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        ' Runs off the UI thread: the tables the binding sources show are read into a DataSet of
        ' their own, and DSFarm takes them in RunWorkerCompleted.
        e.Result = LeerTablas("FARM_Grupos", "FARM_FormasFarmaceuticas", "FARM_Gramajes")
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs)
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' RunWorkerCompleted runs on the UI thread when the worker was started from it, so the
        ' form title and the bound DSFarm can be touched here directly. If DoWork threw, its
        ' exception arrives in e.Error, and reading e.Result would rethrow it. For that reason the
        ' method leaves before the merge, and DSFarm keeps its previous rows.
        If e.Error IsNot Nothing Then
            Me.Text = e.Error.Message
            Exit Sub
        End If
        ' With preserveChanges False, incoming values replace the current values of rows whose
        ' primary keys match. Rows with no match are added. MissingSchemaAction.Ignore drops any
        ' table or column that DSFarm's schema lacks instead of adding it.
        DSFarm.Merge(CType(e.Result, DataSet), False, MissingSchemaAction.Ignore)
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem8_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub TasaIVAButtonEdit_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub BarButtonItem9_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem11_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem12_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

End Class
End Namespace
