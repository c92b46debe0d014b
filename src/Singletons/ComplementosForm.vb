' Builds a ribbon of add-ins from the rows of TreeList1 for one document. Focusing a node resolves
' that row into ActiveComplemento through Complementos. The BarButtonItem6 handler walks every
' node, runs each row's load query for IDDocumento, turns any non-empty result into a bar item,
' and merges that item's ribbon into the form's ribbon. IDDocumento must be set before that button
' is clicked.
Imports System.IO.Compression
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars.Ribbon
Imports ElraDor
Imports DevExpress.Printing.Core
Imports DevExpress.XtraPrinting
Imports DevExpress.Pdf
Imports System.Math
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports FaceSDK.NET

Namespace Singletons
Public Class ComplementosForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm
    Public Property Complementos As New DocumentData
    Public Property ActiveComplemento As DocumentData.TableMapping
    Public Property IDDocumento As Integer

    Private Hashtable As New Hashtable

    Private Sub frmComplementos_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Each row is merged into a fresh DSComplementos, so the table holds only that row and
    ''' Items(0) is the focused node's record.
    ''' </summary>
    Private Sub TreeList1_FocusedNodeChanged(sender As Object, e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles TreeList1.FocusedNodeChanged
        Try
            Dim ds As New DSComplementos
            Dim row As DataRowView = e.Node.TreeList.GetDataRecordByNode(e.Node)
            ds.SATComplementos.Merge(row.Row)

            ' If any step throws, the exception is swallowed and ActiveComplemento keeps its
            ' earlier value.
            ActiveComplemento = Complementos.GetComplemento(ds.SATComplementos.Items(0))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        For Each node As DevExpress.XtraTreeList.Nodes.TreeListNode In TreeList1.GetNodeList
            Dim ds As New DSComplementos
            Dim row As DataRowView = TreeList1.GetDataRecordByNode(node)
            ds.SATComplementos.Merge(row.Row)
            Dim it = ds.SATComplementos.Items(0)

            ' The query comes from the row and IDDocumento, so each node loads its own data for
            ' the current document.
            Dim jsonserver As String = N.DB.MB_ExecuteScalar(it.ServerCallLoad(IDDocumento), 3)

            ' Nodes whose query returns null or an empty string add nothing to the ribbon.
            If Not String.IsNullOrEmpty(jsonserver) Then
                Dim objdatos As DevExpress.XtraBars.BarItem = Complementos.XMLtoObject(it, jsonserver, Me)

                ' The cast requires the returned item's manager to be a RibbonBarManager; its
                ' ribbon's pages are merged into this form's ribbon.
                Me.RibbonControl.MergeRibbon(CType(objdatos.Manager, DevExpress.XtraBars.Ribbon.RibbonBarManager).Ribbon)
            End If
        Next

    End Sub
End Class
End Namespace
