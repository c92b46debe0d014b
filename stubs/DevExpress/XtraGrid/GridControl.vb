' Plain stand-in for DevExpress.XtraGrid.GridControl: a WinForms DataGridView that shows its DataSource/DataMember rows through its MainView.
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid
    Public Class GridControl
        Inherits DataGridView

        Public Const InvalidRowHandle As Integer = Integer.MinValue
        Public Const NewItemRowHandle As Integer = Integer.MinValue + 1

        Private _mainView As BaseView

        ' Rows are added and deleted through the view, not by the grid's own new row or Delete key.
        Public Sub New()
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
        End Sub

        Public ReadOnly Property ViewCollection As New List(Of BaseView)
        Public ReadOnly Property RepositoryItems As New List(Of DevExpress.XtraEditors.Repository.RepositoryItem)

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                _mainView = value
                If value Is Nothing Then Return
                If value.GridControl IsNot Me Then value.GridControl = Me
                value.LayoutChanged()
            End Set
        End Property

        Protected Overrides Sub OnDataBindingComplete(e As DataGridViewBindingCompleteEventArgs)
            MyBase.OnDataBindingComplete(e)
            If _mainView IsNot Nothing Then _mainView.DataBound()
        End Sub

        ' Mono's DataView announces a committed new row a second time, and the grid would show it twice: the grid then reads its rows again.
        Protected Overrides Sub OnRowsAdded(e As DataGridViewRowsAddedEventArgs)
            MyBase.OnRowsAdded(e)
            If DataSource Is Nothing OrElse BindingContext Is Nothing OrElse Not IsHandleCreated Then Return
            Dim source = TryCast(BindingContext(DataSource, DataMember), CurrencyManager)
            If source IsNot Nothing AndAlso Rows.Count - If(NewRowIndex >= 0, 1, 0) > source.Count Then BeginInvoke(New MethodInvoker(AddressOf source.Refresh))
        End Sub

        ' A value the grid can't show (an image column over bytes that are no picture) stays blank instead of opening a dialog.
        Protected Overrides Sub OnDataError(displayErrorDialogIfNoHandler As Boolean, e As DataGridViewDataErrorEventArgs)
            MyBase.OnDataError(False, e)
        End Sub
    End Class
End Namespace
