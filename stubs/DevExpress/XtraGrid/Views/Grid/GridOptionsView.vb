' Plain stand-in for DevExpress.XtraGrid.Views.Grid.GridOptionsView: whether a GridView shows a row for a new record.
Namespace DevExpress.XtraGrid.Views.Grid
    Public Class GridOptionsView
        Private ReadOnly _view As GridView
        Private _newItemRowPosition As NewItemRowPosition

        Public Sub New(view As GridView)
            _view = view
        End Sub

        Public Property NewItemRowPosition As NewItemRowPosition
            Get
                Return _newItemRowPosition
            End Get
            Set(value As NewItemRowPosition)
                _newItemRowPosition = value
                _view.LayoutChanged()
            End Set
        End Property
    End Class
End Namespace
