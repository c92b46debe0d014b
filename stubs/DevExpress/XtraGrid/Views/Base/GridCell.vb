' Plain stand-in for DevExpress.XtraGrid.Views.Base.GridCell: a row handle and a column.
Namespace DevExpress.XtraGrid.Views.Base
    Public Class GridCell
        Public Sub New(rowHandle As Integer, column As DevExpress.XtraGrid.Columns.GridColumn)
            Me.RowHandle = rowHandle
            Me.Column = column
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As DevExpress.XtraGrid.Columns.GridColumn
    End Class
End Namespace
