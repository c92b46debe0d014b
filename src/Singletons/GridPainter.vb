' Binds to a DevExpress GridView and hooks the Paint event of that view's GridControl at
' construction. Setting PaintEnabled stores the flag and then invalidates the control, which
' queues a repaint so GridControl_Paint runs. GridControl is derived from the current GridView on
' every read. The Paint handler stays attached to the control of the view passed to the
' constructor, even if GridView is later replaced.
Imports DevExpress.Utils.Paint
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Namespace Singletons

    Partial Public NotInheritable Class GridPainter

        Private _PaintEnabled As Boolean
        Private _GridView As GridView
        Private _GridControl As GridControl
        Private _XPaint As New XPaint()
        Private _CurrentStep As Integer = 16
        Private _Goal As Integer = 248

        Public Sub New(ByVal xview As GridView)
            Me._GridView = xview
            ' xview and its GridControl must both be non-null, or this line throws before the
            ' painter is usable.
            AddHandler xview.GridControl.Paint, New PaintEventHandler(AddressOf GridControl_Paint)
        End Sub

        Public Property GridView As GridView
            Get
                Return _GridView
            End Get
            Set(ByVal value As GridView)
                _GridView = value
            End Set
        End Property

        Public ReadOnly Property GridControl As GridControl
            Get
                Return _GridView.GridControl
            End Get
        End Property

        Public Property PaintEnabled As Boolean
            Get
                Return _PaintEnabled
            End Get
            Set(ByVal value As Boolean)
                _PaintEnabled = value
                Me.UpdateLoadMessage()
            End Set
        End Property

        ''' <summary>
        ''' Repaints the grid so that its Paint handler shows the current state.
        ''' </summary>
        Private Sub UpdateLoadMessage()
            Me.GridControl.Invalidate()
        End Sub

        Private Sub GridControl_Paint(sender As Object, e As PaintEventArgs)
        End Sub

        Private ReadOnly Property XPaint As XPaint
            Get
                Return _XPaint
            End Get
        End Property

    End Class

End Namespace
