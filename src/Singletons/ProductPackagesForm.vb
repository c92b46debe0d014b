' A form for a product's packages, shown in a DevExpress grid and tile view with bar buttons.
' Handlers are attached in the constructor. Keyboard shortcuts add or delete grid rows or pick a
' package. Picking stores the focused row in drPaqueteSelected and closes the form with
' DialogResult OK, so a caller that opens it as a dialog reads that property afterwards.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Tile
Imports DevExpress.XtraTab
Namespace Singletons
Public NotInheritable Class ProductPackagesForm

    Public Property IDProducto As String = ""
    Public Property drProducto As DataRow = Nothing
    Public Property Visor As Boolean = False
    Public Property _ViewVentas As Boolean = False
    Public Property AutoLoadPaquetes As Boolean = False
    Public Property DefaultNumSuc As Integer = 0
    ''' <summary>
    ''' Holds the result of a pick. It is set only by the F11 shortcut, just before the form closes
    ''' with OK, and otherwise keeps its previous value.
    ''' </summary>
    Public Property drPaqueteSelected As DataRow = Nothing

    Public Sub New()
        InitializeComponent()
        ' The handlers are attached after InitializeComponent because that call creates the grid
        ' views, bar items and repository editor they refer to.
        AddHandler Me.FormClosing, AddressOf ProductPackagesForm_FormClosing
        AddHandler Me.Load, AddressOf ProductPackagesForm_Load
        AddHandler GridView1.ValidateRow, AddressOf GridView1_ValidateRow
        AddHandler GridView1.CustomUnboundColumnData, AddressOf GridView1_CustomUnboundColumnData
        AddHandler BarButtonItem1.ItemClick, AddressOf BarButtonItem1_ItemClick
        AddHandler RepositoryItemButtonEdit1.ButtonClick, AddressOf RepositoryItemButtonEdit1_ButtonClick
        AddHandler BarButtonItem2.ItemClick, AddressOf BarButtonItem2_ItemClick
        AddHandler TileView1.ItemClick, AddressOf TileView1_ItemClick
        AddHandler BarButtonItem3.ItemClick, AddressOf BarButtonItem3_ItemClick
    End Sub

    ''' <summary>
    ''' The form sees these keys before the focused control does, so the shortcuts work wherever
    ''' focus is inside the form.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Select Case keyData
            Case Keys.Escape
                Me.Close()
            Case Keys.Add
                ' The add, delete and pick shortcuts act only when PuedeEscribir allows writing
                ' for this form; Escape always closes it.
                If PuedeEscribir(Me) Then
                    Me.GridView1.AddNewRow()
                End If

            Case Keys.Delete
                If PuedeEscribir(Me) Then
                    Me.GridView1.DeleteSelectedRows()
                End If

            Case Keys.F11
                If PuedeEscribir(Me) Then

                    ' The focused grid row is taken as the chosen package, so the user must focus
                    ' a row before pressing F11.
                    drPaqueteSelected = Me.GridView1.GetFocusedDataRow()
                    DialogResult = System.Windows.Forms.DialogResult.OK
                    Me.Close() ' Si es OK, cerrar el formulario sin necesidad de pulsar Aceptar

                End If
        End Select

        ' The base handler runs for every key, including the ones handled above, so the default
        ' dialog-key processing still happens afterwards.
        Return MyBase.ProcessDialogKey(keyData)
    End Function


    Private Sub ProductPackagesForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    End Sub

    Private Sub ProductPackagesForm_Load(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub GridView1_ValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs)
    End Sub

    Private Sub GridView1_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub RepositoryItemButtonEdit1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub

    Private Sub TileView1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs)
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
    End Sub
End Class
End Namespace
