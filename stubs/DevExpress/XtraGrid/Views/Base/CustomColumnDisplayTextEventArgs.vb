' Plain stand-in for DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs: EventArgs with its handler delegate.
Namespace DevExpress.XtraGrid.Views.Base
    Public Delegate Sub CustomColumnDisplayTextEventHandler(sender As Object, e As CustomColumnDisplayTextEventArgs)

    Public Class CustomColumnDisplayTextEventArgs
        Inherits EventArgs

        Public Sub New(column As DevExpress.XtraGrid.Columns.GridColumn, listSourceRowIndex As Integer, value As Object, displayText As String)
            Me.Column = column
            Me.ListSourceRowIndex = listSourceRowIndex
            Me.Value = value
            Me.DisplayText = displayText
        End Sub

        Public ReadOnly Property Column As DevExpress.XtraGrid.Columns.GridColumn
        Public ReadOnly Property ListSourceRowIndex As Integer
        Public ReadOnly Property Value As Object
        Public Property DisplayText As String
    End Class
End Namespace
