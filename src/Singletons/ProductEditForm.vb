Namespace Singletons
Public NotInheritable Class ProductEditForm

	Public Property IDProducto As String = ""

	Public Sub New()
		InitializeComponent()
		' Wired after InitializeComponent, which creates these controls; before it they are
		' Nothing.
		AddHandler Load, AddressOf ProductEditForm_Load
		AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
		AddHandler IDLineaLookUpEdit.EditValueChanged, AddressOf IDLineaLookUpEdit_EditValueChanged
		AddHandler IDFormaLookUpEdit.EditValueChanged, AddressOf IDFormaLookUpEdit_EditValueChanged
		AddHandler IDGramajeLookUpEdit.EditValueChanged, AddressOf IDGramajeLookUpEdit_EditValueChanged
		AddHandler GrupoEdit.EditValueChanged, AddressOf GrupoEdit_EditValueChanged
		AddHandler BackgroundWorker1.DoWork, AddressOf BackgroundWorker1_DoWork
		AddHandler BackgroundWorker1.ProgressChanged, AddressOf BackgroundWorker1_ProgressChanged
		AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted
		' Brand name, brand and salt reuse the group handler, so changing any of them runs the
		' same code as a group change.
		AddHandler NombreComercialEdit.EditValueChanged, AddressOf GrupoEdit_EditValueChanged
		AddHandler MarcaEdit.EditValueChanged, AddressOf GrupoEdit_EditValueChanged
		AddHandler MarcaEdit.Properties.ButtonClick, AddressOf MarcaEdit_ButtonClick
		AddHandler IDSalLookUpEdit.EditValueChanged, AddressOf GrupoEdit_EditValueChanged
	End Sub
End Class
End Namespace
