' Plain stand-in for DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs: EventArgs with its handler delegate.
Namespace DevExpress.XtraGrid.Views.Grid
    Public Delegate Sub RowCellStyleEventHandler(sender As Object, e As RowCellStyleEventArgs)

    ''' <summary>
    ''' Unlike DevExpress, whose RowCellStyleEventArgs also gives the cell's CellValue, this stub
    ''' gives only the row handle, column and appearance.
    ''' </summary>
    Public Class RowCellStyleEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, column As DevExpress.XtraGrid.Columns.GridColumn)
            Me.RowHandle = rowHandle
            Me.Column = column
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As DevExpress.XtraGrid.Columns.GridColumn
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
    End Class
End Namespace
