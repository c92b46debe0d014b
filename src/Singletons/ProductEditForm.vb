' Loads lookup data for a product edit form without blocking the UI. When the form loads, a
' background worker reads three tables into a separate DataSet. When the worker completes, that
' DataSet is merged into DSFarm. Editor and button events are wired in the constructor to the
' handlers below.
Namespace Singletons
Public NotInheritable Class ProductEditForm

	Public Property IDProducto As String = ""

	Public Sub New()
		InitializeComponent()
		' Handlers are attached after InitializeComponent because the controls must exist first.
		AddHandler Load, AddressOf ProductEditForm_Load
		AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
		AddHandler IDLineaLookUpEdit.EditValueChanged, AddressOf IDLineaLookUpEdit_EditValueChanged
		AddHandler IDFormaLookUpEdit.EditValueChanged, AddressOf IDFormaLookUpEdit_EditValueChanged
		AddHandler IDGramajeLookUpEdit.EditValueChanged, AddressOf IDGramajeLookUpEdit_EditValueChanged
		AddHandler GrupoEdit.EditValueChanged, AddressOf GrupoEdit_EditValueChanged
		AddHandler BackgroundWorker1.DoWork, AddressOf BackgroundWorker1_DoWork
		AddHandler BackgroundWorker1.ProgressChanged, AddressOf BackgroundWorker1_ProgressChanged
		AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted
		' The commercial-name, brand and salt editors share GrupoEdit's handler, so any logic
		' added there runs for all four editors.
		AddHandler NombreComercialEdit.EditValueChanged, AddressOf GrupoEdit_EditValueChanged
		AddHandler MarcaEdit.EditValueChanged, AddressOf GrupoEdit_EditValueChanged
		AddHandler MarcaEdit.Properties.ButtonClick, AddressOf MarcaEdit_ButtonClick
		AddHandler IDSalLookUpEdit.EditValueChanged, AddressOf GrupoEdit_EditValueChanged
	End Sub

    Private Sub ProductEditForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        ' RunWorkerAsync throws if the worker is already busy, so starting it again before it
        ' completes would fail.
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub IDLineaLookUpEdit_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub IDFormaLookUpEdit_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub IDGramajeLookUpEdit_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GrupoEdit_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        ' Runs off the UI thread: the tables the binding sources show are read into a DataSet of
        ' their own, and DSFarm takes them in RunWorkerCompleted.
        e.Result = LeerTablas("FARM_Grupos", "FARM_FormasFarmaceuticas", "FARM_Gramajes")
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs)
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' If the read failed, its message is shown in the title bar and no merge happens, so
        ' DSFarm keeps whatever it held.
        If e.Error IsNot Nothing Then
            Me.Text = e.Error.Message
            Exit Sub
        End If
        ' With preserveChanges False, incoming rows overwrite rows in DSFarm that have the same
        ' primary key. MissingSchemaAction.Ignore drops tables and columns that DSFarm's schema
        ' lacks.
        DSFarm.Merge(CType(e.Result, DataSet), False, MissingSchemaAction.Ignore)
    End Sub

    Private Sub MarcaEdit_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

End Class
End Namespace
