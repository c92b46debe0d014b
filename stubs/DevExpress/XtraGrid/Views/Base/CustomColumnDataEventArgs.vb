' Plain stand-in for DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs: EventArgs with its handler delegate.
Namespace DevExpress.XtraGrid.Views.Base
    Public Delegate Sub CustomColumnDataEventHandler(sender As Object, e As CustomColumnDataEventArgs)

    Public Class CustomColumnDataEventArgs
        Inherits EventArgs

        Public Sub New(column As DevExpress.XtraGrid.Columns.GridColumn, listSourceRowIndex As Integer, row As Object, value As Object, isGetData As Boolean)
            Me.Column = column
            Me.ListSourceRowIndex = listSourceRowIndex
            Me.Row = row
            Me.Value = value
            Me.IsGetData = isGetData
        End Sub

        Public ReadOnly Property Column As DevExpress.XtraGrid.Columns.GridColumn
        Public ReadOnly Property ListSourceRowIndex As Integer
        Public ReadOnly Property Row As Object
        Public Property Value As Object
        Public ReadOnly Property IsGetData As Boolean
        Public ReadOnly Property IsSetData As Boolean
            Get
                Return Not IsGetData
            End Get
        End Property
    End Class
End Namespace
