Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraLayout

Namespace Singletons
Partial Public NotInheritable Class AuctionEditorForm
    Dim Historial As HistoryTracker

    ''' <summary>
    ''' This stays 0 until the caller assigns an auction.
    ''' </summary>
    Public Property IDSubasta As Integer = 0
    Public Event ActualizarGridPedidos As RefreshCallback
    ''' <summary>
    ''' The layout file sits next to the executable, for example "&lt;app
    ''' dir&gt;\DockManager_FARM.xml".
    ''' </summary>
    Public Overloads Property DockManagerFile As String = My.Application.Info.DirectoryPath & "\DockManager_FARM.xml"
    Public Overloads Property AutoSaveLayout As Boolean = False
    Public Overloads Property AllowDocking As Boolean = False


    ''' <summary>
    ''' No package promotion by default: zero quantity and an empty name.
    ''' </summary>
    Public Property PromoCantidad As Double = 0
    Public Property PromoNombre As String = ""
    Public Property FARM_SubastasMain As AuctionForm

    ''' <summary>
    ''' Handlers are attached here with AddHandler rather than Handles clauses. Adding a Handles
    ''' clause for any of these events would make that handler run twice.
    ''' </summary>
    Sub New()
        InitializeComponent()

        AddHandler Me.Load, AddressOf AuctionEditorForm_Load
        AddHandler Me.FormClosing, AddressOf AuctionEditorForm_FormClosing
        AddHandler Me.Shown, AddressOf AuctionEditorForm_Shown
        AddHandler DockManager1.ClosingPanel, AddressOf DockManager1_ClosingPanel
        AddHandler GridView1.CellValueChanged, AddressOf GridView1_CellValueChanged
        AddHandler TextEdit2.KeyPress, AddressOf TextEdit2_KeyPress
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
        AddHandler PrecioVentaTextEdit.EditValueChanged, AddressOf PrecioVentaTextEdit_EditValueChanged
        AddHandler BarButtonItem9.ItemClick, AddressOf BarButtonItem9_ItemClick
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler BarButtonItem11.ItemClick, AddressOf BarButtonItem11_ItemClick
        AddHandler BarButtonItem8.ItemClick, AddressOf BarButtonItem8_ItemClick
        AddHandler BarButtonItem10.ItemClick, AddressOf BarButtonItem10_ItemClick
        AddHandler IDDocumentoTextEdit.TextChanged, AddressOf IDDocumentoTextEdit_TextChanged
        AddHandler BarButtonItem13.ItemClick, AddressOf BarButtonItem13_ItemClick
        AddHandler BackgroundWorker1.DoWork, AddressOf BackgroundWorker1_DoWork
        AddHandler BackgroundWorker1.ProgressChanged, AddressOf BackgroundWorker1_ProgressChanged
        AddHandler BackgroundWorker1.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted
        AddHandler BarButtonItem16.ItemClick, AddressOf BarButtonItem16_ItemClick
        AddHandler IDPresentacionLookUpEdit.EditValueChanged, AddressOf IDPresentacionLookUpEdit_EditValueChanged
        AddHandler BarButtonItem17.ItemClick, AddressOf BarButtonItem17_ItemClick
        AddHandler BarButtonItem18.ItemClick, AddressOf BarButtonItem18_ItemClick
        AddHandler BarButtonItem19.ItemClick, AddressOf BarButtonItem19_ItemClick
        AddHandler LoadDataInfoGrupoWorker.DoWork, AddressOf LoadDataInfoGrupoWorker_DoWork
        AddHandler LoadDataInfoGrupoWorker.ProgressChanged, AddressOf LoadDataInfoGrupoWorker_ProgressChanged
        AddHandler LoadDataInfoGrupoWorker.RunWorkerCompleted, AddressOf LoadDataInfoGrupoWorker_RunWorkerCompleted
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler BarButtonItem4.ItemClick, AddressOf BarButtonItem4_ItemClick
        ' Both package fields share one handler, so editing either one runs the same update.
        AddHandler PaquetesRequeridosTxt.EditValueChanged, AddressOf PaquetesRequeridosTxt_EditValueChanged
        AddHandler UnidadesPaqueteTxt.EditValueChanged, AddressOf PaquetesRequeridosTxt_EditValueChanged
        AddHandler UnidadesPaqueteTxt.Leave, AddressOf UnidadesPaqueteTxt_Leave
        AddHandler GridView4.DoubleClick, AddressOf GridView4_DoubleClick
        AddHandler BarButtonItem5.ItemClick, AddressOf BarButtonItem5_ItemClick
        AddHandler PresentacionComboBoxEdit.TextChanged, AddressOf PresentacionComboBoxEdit_TextChanged
        AddHandler PresentacionComboBoxEdit.SelectedIndexChanged, AddressOf PresentacionComboBoxEdit_SelectedIndexChanged
        AddHandler GridView2.DoubleClick, AddressOf GridView2_DoubleClick
        AddHandler BarButtonItem6.ItemClick, AddressOf BarButtonItem6_ItemClick
        AddHandler BarButtonItem7.ItemClick, AddressOf BarButtonItem7_ItemClick
        AddHandler BarButtonItem20.ItemClick, AddressOf BarButtonItem20_ItemClick
        AddHandler BarButtonItem21.ItemClick, AddressOf BarButtonItem21_ItemClick
        AddHandler BarButtonItem22.ItemClick, AddressOf BarButtonItem22_ItemClick
        AddHandler BarButtonItem14.ItemClick, AddressOf BarButtonItem14_ItemClick
    End Sub

    ''' <summary>
    ''' Only F1 with no modifier matches, because keyData carries modifier bits. Shift+F1 falls
    ''' through untouched.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
        Select Case keyData
            Case Keys.F1
                OpenHelp()
        End Select
        ' The key still goes to the base class after help opens, so default dialog-key handling
        ' keeps working.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>
    ''' ActualizarGridPedidos uses this signature, so subscribers receive no arguments.
    ''' </summary>
    Public Delegate Sub RefreshCallback()

End Class
End Namespace
