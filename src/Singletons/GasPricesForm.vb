' A sealed form that builds its designer layout, then routes its load event, a toolbar button
' click and grid row validation to private handlers.
Imports ElraDor.MbDataSet
Imports ElraDor.SYSAVIATableAdapters
Imports ElraDor
Imports ElraDor.GasDS
Imports ElraDor.GasDSTableAdapters
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPivotGrid
Namespace Singletons
Public NotInheritable Class GasPricesForm

    ''' <summary>
    ''' Handlers are attached only after InitializeComponent, because the designer creates
    ''' BarButtonItem1 and GridView1 there, and AddHandler on either before that call would fail on
    ''' Nothing.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler Load, AddressOf GasPricesForm_Load
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler GridView1.ValidateRow, AddressOf GridView1_ValidateRow

    End Sub
    Private Sub GasPricesForm_Load(sender As Object, e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub GridView1_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs)
    End Sub

End Class
End Namespace
