' Tracks one cell of the GridView reached through a GridPainter. The painter is stored before
' InitializeCell runs because Grilla reads the view through it. Grilla is not cached, so
' reassigning the painter's GridView changes what it returns, while Cell keeps its value until it
' is set.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace Singletons

    Partial Public NotInheritable Class GridCellHolder

        Private _Painter As GridPainter
        Private _Celda As GridCell

        Public Sub New(e As GridPainter)
            Me._Painter = e
            Me.InitializeCell()
        End Sub

        ''' <summary>
        ''' The cell starts as the focused cell of the painter's view.
        ''' </summary>
        Private Sub InitializeCell()
            Me._Celda = New GridCell(Grilla.FocusedRowHandle, Grilla.FocusedColumn)
        End Sub

        Public ReadOnly Property Grilla As GridView
            Get
                Return Me._Painter.GridView
            End Get
        End Property

        Public Property Cell As GridCell
            Get
                Return Me._Celda
            End Get
            Set(value As GridCell)
                Me._Celda = value
            End Set
        End Property

    End Class

End Namespace
