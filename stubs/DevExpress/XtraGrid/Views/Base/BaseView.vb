' Plain stand-in for DevExpress.XtraGrid.Views.Base.BaseView: a component that a GridControl shows and whose mouse and key events it raises.
Namespace DevExpress.XtraGrid.Views.Base
    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private _gridControl As GridControl

        Public Event DoubleClick As EventHandler
        Public Event KeyDown As KeyEventHandler

        Public Property Name As String

        Public Property GridControl As GridControl
            Get
                Return _gridControl
            End Get
            Set(value As GridControl)
                If value Is _gridControl Then Return
                If _gridControl IsNot Nothing Then Detach(_gridControl)
                _gridControl = value
                If value IsNot Nothing Then
                    Attach(value)
                    If value.MainView Is Nothing Then value.MainView = Me
                End If
            End Set
        End Property

        ' True while the grid shows this view: only the shown view raises events.
        Protected ReadOnly Property IsShown As Boolean
            Get
                Return _gridControl IsNot Nothing AndAlso _gridControl.MainView Is Me
            End Get
        End Property

        Protected Overridable Sub Attach(grid As GridControl)
            AddHandler grid.DoubleClick, AddressOf Grid_DoubleClick
            AddHandler grid.KeyDown, AddressOf Grid_KeyDown
        End Sub

        Protected Overridable Sub Detach(grid As GridControl)
            RemoveHandler grid.DoubleClick, AddressOf Grid_DoubleClick
            RemoveHandler grid.KeyDown, AddressOf Grid_KeyDown
        End Sub

        Private Sub Grid_DoubleClick(sender As Object, e As EventArgs)
            If IsShown Then RaiseEvent DoubleClick(Me, e)
        End Sub

        Private Sub Grid_KeyDown(sender As Object, e As KeyEventArgs)
            If IsShown Then RaiseEvent KeyDown(Me, e)
        End Sub

        ' Shows the view's settings on the grid.
        Public Overridable Sub LayoutChanged()
        End Sub

        ' Called once the grid has made the columns of its data source.
        Protected Friend Overridable Sub DataBound()
            LayoutChanged()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            LayoutChanged()
        End Sub
    End Class
End Namespace
