' Plain stand-in for DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs: EventArgs with its handler delegate.
Namespace DevExpress.XtraGrid.Views.Base
    Public Delegate Sub FocusedColumnChangedEventHandler(sender As Object, e As FocusedColumnChangedEventArgs)

    Public Class FocusedColumnChangedEventArgs
        Inherits EventArgs

        Public Sub New(prevFocusedColumn As DevExpress.XtraGrid.Columns.GridColumn, focusedColumn As DevExpress.XtraGrid.Columns.GridColumn)
            Me.PrevFocusedColumn = prevFocusedColumn
            Me.FocusedColumn = focusedColumn
        End Sub

        Public ReadOnly Property PrevFocusedColumn As DevExpress.XtraGrid.Columns.GridColumn
        Public ReadOnly Property FocusedColumn As DevExpress.XtraGrid.Columns.GridColumn
    End Class
End Namespace
