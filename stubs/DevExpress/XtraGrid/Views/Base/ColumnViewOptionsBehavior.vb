' Plain stand-in for DevExpress.XtraGrid.Views.Base.ColumnViewOptionsBehavior: whether the view's grid lets the user edit.
Namespace DevExpress.XtraGrid.Views.Base
    Public Class ColumnViewOptionsBehavior
        Private ReadOnly _view As ColumnView
        Private _editable As Boolean = True
        Private _readOnly As Boolean

        Public Sub New(view As ColumnView)
            _view = view
        End Sub

        Public Property Editable As Boolean
            Get
                Return _editable
            End Get
            Set(value As Boolean)
                _editable = value
                _view.LayoutChanged()
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                _view.LayoutChanged()
            End Set
        End Property
    End Class
End Namespace
