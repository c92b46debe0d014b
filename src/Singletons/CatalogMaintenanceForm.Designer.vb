Namespace Singletons
Partial Class CatalogMaintenanceForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private _components As System.ComponentModel.IContainer

    Private _initialText As String
    Private _documentService As StandardModuleTwo.ModeFlagsThree
    Private _firstAmount As Decimal
    Private _secondAmount As Decimal
    Private _currentValue As Integer
    Private TotalAmount As Decimal
    Private _extraText As String
    Private LineCount As Integer
    Private _lookupTable As System.Collections.Hashtable

    Public Sub New()
        _initialText = ""
        _documentService = CType(PrimaryResource.GetConstant(1835232), StandardModuleTwo.ModeFlagsThree)
        _firstAmount = PrimaryResource.GetDecimalConstant(1835236)
        _secondAmount = PrimaryResource.GetDecimalConstant(1835244)
        _currentValue = PrimaryResource.GetConstant(1835252)
        TotalAmount = PrimaryResource.GetDecimalConstant(1835256)
        _extraText = ""
        LineCount = PrimaryResource.GetConstant(1835264)
        Sentinel32614.ApplyValue(Me, PrimaryResource.GetConstant(1835268))
        InstanceHolder27824.ApplyTable(Me, New System.Collections.Hashtable())
        SharedHolder0572.ApplyOption(Me, PrimaryResource.GetConstant(1835272))
        _lookupTable = New System.Collections.Hashtable()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents DocumentosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IDDocumentoSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents NumSucLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TipoMovimientoLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents AreaLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents AlmacenLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ItemForIDCliente As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForIDDocumento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForNumSuc As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForTipoMovimiento As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForArea As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForAlmacen As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DetalleComprasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents InfoAdicionalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colIDCampo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValor1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ProveedoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SucursalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TiposMovimientoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AreasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AlmacenesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatusA As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents CamposPersonalizadosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FiltroLabel As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents CargaAsync As System.ComponentModel.BackgroundWorker
    Friend WithEvents FechaDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ItemForFecha As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ConceptoMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents ItemForConcepto As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents ProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IDClienteLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ClientesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents RepositoryItemRadioGroup1 As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colIDInfo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents EstadoRadioGroup As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents Categoria2TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Fecha1DateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Fecha2DateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FechaVencimientoDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents NombreProveedorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NombreClienteTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IDObraSpinEdit As DevExpress.XtraEditors.SpinEdit
End Class
End Namespace
