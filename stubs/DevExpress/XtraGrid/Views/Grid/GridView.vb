' Plain stand-in for DevExpress.XtraGrid.Views.Grid.GridView: a column view that shows its rows in the GridControl's DataGridView.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Grid
    Public Class GridView
        Inherits ColumnView

        Public Event RowCellStyle As RowCellStyleEventHandler
        Public Event ShowingEditor As CancelEventHandler
        Public Event CustomRowCellEdit As CustomRowCellEditEventHandler
        Public Event RowDeleting As RowDeletingEventHandler

        Public Sub New()
            OptionsView = New GridOptionsView(Me)
        End Sub

        Public ReadOnly Property OptionsView As GridOptionsView

        ' The DataGridView's own new row stands for the new item row.
        Public Overrides Sub LayoutChanged()
            MyBase.LayoutChanged()
            If IsShown AndAlso OptionsView IsNot Nothing Then GridControl.AllowUserToAddRows = OptionsView.NewItemRowPosition <> NewItemRowPosition.None
        End Sub

        ' The DataGridView shows no detail rows, so there is nothing to collapse.
        Public Sub CollapseAllDetails()
        End Sub

        Protected Overrides Function OnRowDeleting(rowHandle As Integer) As Boolean
            Dim args As New RowDeletingEventArgs(rowHandle, GetRow(rowHandle))
            RaiseEvent RowDeleting(Me, args)
            Return args.Cancel
        End Function

        Protected Overrides Sub OnCellFormatting(rowHandle As Integer, column As GridColumn, e As DataGridViewCellFormattingEventArgs)
            Dim args As New RowCellStyleEventArgs(rowHandle, column)
            RaiseEvent RowCellStyle(Me, args)
            If args.Appearance.BackColor <> Color.Empty Then e.CellStyle.BackColor = args.Appearance.BackColor
            If args.Appearance.ForeColor <> Color.Empty Then e.CellStyle.ForeColor = args.Appearance.ForeColor
            If args.Appearance.Font IsNot Nothing Then e.CellStyle.Font = args.Appearance.Font
        End Sub

        Protected Overrides Sub Attach(grid As GridControl)
            MyBase.Attach(grid)
            AddHandler grid.CellBeginEdit, AddressOf Grid_CellBeginEdit
        End Sub

        Protected Overrides Sub Detach(grid As GridControl)
            MyBase.Detach(grid)
            RemoveHandler grid.CellBeginEdit, AddressOf Grid_CellBeginEdit
        End Sub

        ' The editor that a handler picks is not shown: the DataGridView edits the cell with its own.
        Private Sub Grid_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs)
            If Not IsShown OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            RaiseEvent CustomRowCellEdit(Me, New CustomRowCellEditEventArgs(e.RowIndex, ColumnOf(GridControl.Columns(e.ColumnIndex))))
            Dim args As New CancelEventArgs()
            RaiseEvent ShowingEditor(Me, args)
            e.Cancel = args.Cancel
        End Sub
    End Class
End Namespace
