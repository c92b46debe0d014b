' Plain stand-in for DevExpress.XtraGrid.Columns.GridColumn: a component that maps to the DataGridView column of its FieldName.
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Columns
    Public Class GridColumn
        Inherits Component

        Private _caption As String = String.Empty
        Private _visible As Boolean
        Private _visibleIndex As Integer = -1

        Public Property Name As String
        Public Property FieldName As String = String.Empty
        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property View As ColumnView

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                If View IsNot Nothing Then View.LayoutChanged()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                ' Leaves VisibleIndex as it was, even -1, unlike DevExpress, where showing a
                ' column gives it a visible place.
                _visible = value
                If View IsNot Nothing Then View.LayoutChanged()
            End Set
        End Property

        ' A place at or after 0 shows the column there; -1 hides it.
        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                _visibleIndex = value
                Visible = value >= 0
            End Set
        End Property
    End Class
End Namespace
