' A form that carries product filter values: two integer type fields, four string criteria and a
' link to a ProductsForm. The constructor sets the caption from PrimaryResource, clears the
' strings and then attaches handlers for Load and the bar button.
Imports DevExpress.Data.Printing
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraGrid

Imports ElraDor
Imports ElraDor.MbDataSet

Imports System.ServiceModel
Imports DevExpress.XtraEditors.Mask

Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraReports.UI

Namespace Singletons
Friend NotInheritable Class ProductFilterForm

    Public Property CatalogoProductosForm As ProductsForm

    Public Property Tipo As Integer
    Public Property IDTipoProd As Integer

    Public Property Talla As String
    Public Property Color As String
    Public Property Grupo As String
    Public Property Destino As String

    Public Sub New()

        Me.Text = PrimaryResource.GetConstant(255380)

        ' The four string criteria start empty, so readers get "" instead of Nothing until a value
        ' is set.
        Me.Talla = ""
        Me.Color = ""
        Me.Grupo = ""
        Me.Destino = ""

        InitializeComponent()
        AddHandler Me.Load, AddressOf ProductFilterForm_Load
        ' Handlers come after InitializeComponent because BarButtonItem1 is created there.
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick

    End Sub

    Private Sub ProductFilterForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
End Class
End Namespace
