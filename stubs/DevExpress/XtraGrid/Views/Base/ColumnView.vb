' Plain stand-in for DevExpress.XtraGrid.Views.Base.ColumnView: the rows of its GridControl (a DataGridView) by row handle, the focused row and the row events.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Views.Base
    Public Class ColumnView
        Inherits BaseView

        Private _focusedRow As Integer = DevExpress.XtraGrid.GridControl.InvalidRowHandle
        Private _focusedColumn As GridColumn
        Private _editedRow As Integer = -1

        Public Event FocusedRowChanged As FocusedRowChangedEventHandler
        Public Event FocusedColumnChanged As FocusedColumnChangedEventHandler
        Public Event CellValueChanged As CellValueChangedEventHandler
        Public Event ValidateRow As ValidateRowEventHandler
        Public Event RowUpdated As RowObjectEventHandler
        Public Event SelectionChanged As SelectionChangedEventHandler
        Public Event InitNewRow As InitNewRowEventHandler
        Public Event CustomUnboundColumnData As CustomColumnDataEventHandler
        Public Event CustomColumnDisplayText As CustomColumnDisplayTextEventHandler
        ' The DataGridView filters nothing, so this is never raised.
        Public Event ColumnFilterChanged As EventHandler

        Public Sub New()
            Columns = New GridColumnCollection(Me)
            OptionsBehavior = New ColumnViewOptionsBehavior(Me)
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property OptionsBehavior As ColumnViewOptionsBehavior

        Public ReadOnly Property RowCount As Integer
            Get
                If GridControl Is Nothing Then Return 0
                Dim rows = GridControl.Rows.Count - If(GridControl.NewRowIndex >= 0, 1, 0)
                Dim source = CurrencyManagerOf()
                Return If(source Is Nothing, rows, Math.Min(rows, source.Count))
            End Get
        End Property

        ''' <summary>
        ''' No row here is ever a group row, so this equals RowCount. In DevExpress, RowCount also
        ''' counts group rows and DataRowCount does not.
        ''' </summary>
        Public ReadOnly Property DataRowCount As Integer
            Get
                Return RowCount
            End Get
        End Property

        Public Property FocusedRowHandle As Integer
            Get
                If GridControl Is Nothing OrElse GridControl.CurrentCell Is Nothing Then Return DevExpress.XtraGrid.GridControl.InvalidRowHandle
                If GridControl.CurrentCell.RowIndex = GridControl.NewRowIndex Then Return DevExpress.XtraGrid.GridControl.NewItemRowHandle
                Return GridControl.CurrentCell.RowIndex
            End Get
            Set(value As Integer)
                If Not IsDataRow(value) Then Return
                Dim column = GridControl.Columns.GetFirstColumn(DataGridViewElementStates.Visible)
                If GridControl.CurrentCell IsNot Nothing AndAlso GridControl.CurrentCell.Visible Then column = GridControl.Columns(GridControl.CurrentCell.ColumnIndex)
                If column IsNot Nothing Then GridControl.CurrentCell = GridControl.Rows(value).Cells(column.Index)
            End Set
        End Property

        Public Property FocusedColumn As GridColumn
            Get
                If GridControl Is Nothing OrElse GridControl.CurrentCell Is Nothing Then Return Nothing
                Return ColumnOf(GridControl.Columns(GridControl.CurrentCell.ColumnIndex))
            End Get
            Set(value As GridColumn)
                Dim column = GridColumnOf(If(value Is Nothing, Nothing, value.FieldName))
                If column IsNot Nothing AndAlso column.Visible AndAlso IsDataRow(FocusedRowHandle) Then GridControl.CurrentCell = GridControl.Rows(FocusedRowHandle).Cells(column.Index)
            End Set
        End Property

        ''' <summary>
        ''' Every valid handle here is a DataGridView row index from 0 to RowCount - 1. DevExpress
        ''' gives group rows negative handles, and this view never makes group rows.
        ''' </summary>
        Public Function IsDataRow(rowHandle As Integer) As Boolean
            Return rowHandle >= 0 AndAlso rowHandle < RowCount
        End Function

        ' The item of the data source that the row shows (a DataRowView for a DataTable).
        Public Function GetRow(rowHandle As Integer) As Object
            If Not IsDataRow(rowHandle) Then Return Nothing
            Return GridControl.Rows(rowHandle).DataBoundItem
        End Function

        Public Function GetFocusedRow() As Object
            Return GetRow(FocusedRowHandle)
        End Function

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Dim view = TryCast(GetRow(rowHandle), DataRowView)
            Return If(view Is Nothing, Nothing, view.Row)
        End Function

        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(FocusedRowHandle)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Dim item = GetRow(rowHandle)
            If item IsNot Nothing Then
                Dim field = TypeDescriptor.GetProperties(item).Find(fieldName, True)
                If field IsNot Nothing Then Return field.GetValue(item)
            End If
            Dim column = GridColumnOf(fieldName)
            If column Is Nothing OrElse Not IsDataRow(rowHandle) Then Return Nothing
            Return GridControl.Rows(rowHandle).Cells(column.Index).Value
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            Return GetRowCellValue(rowHandle, column.FieldName)
        End Function

        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(FocusedRowHandle, fieldName)
        End Function

        Public Function GetFocusedRowCellValue(column As GridColumn) As Object
            Return GetRowCellValue(FocusedRowHandle, column.FieldName)
        End Function

        Public Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            Dim item = GetRow(rowHandle)
            If item IsNot Nothing Then
                Dim field = TypeDescriptor.GetProperties(item).Find(fieldName, True)
                If field IsNot Nothing Then
                    field.SetValue(item, value)
                    GridControl.InvalidateRow(rowHandle)
                    RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, Columns.ColumnByFieldName(fieldName), value))
                    Return
                End If
            End If
            Dim column = GridColumnOf(fieldName)
            ' The DataGridView raises CellValueChanged for the cell.
            If column IsNot Nothing AndAlso IsDataRow(rowHandle) Then GridControl.Rows(rowHandle).Cells(column.Index).Value = value
        End Sub

        Public Sub SetRowCellValue(rowHandle As Integer, column As GridColumn, value As Object)
            SetRowCellValue(rowHandle, column.FieldName, value)
        End Sub

        Public Function GetSelectedRows() As Integer()
            If GridControl Is Nothing Then Return New Integer() {}
            Dim rows = GridControl.SelectedRows.Cast(Of DataGridViewRow)().Select(Function(r) r.Index).
                Concat(GridControl.SelectedCells.Cast(Of DataGridViewCell)().Select(Function(c) c.RowIndex))
            Return rows.Where(Function(r) IsDataRow(r)).Distinct().OrderBy(Function(r) r).ToArray()
        End Function

        Public Sub SelectAll()
            If GridControl IsNot Nothing Then GridControl.SelectAll()
        End Sub

        Public Sub MoveFirst()
            FocusedRowHandle = 0
        End Sub

        Public Sub MoveLastVisible()
            FocusedRowHandle = RowCount - 1
        End Sub

        ' Adds a row to the data source (or to the grid where it has none), focuses it and raises InitNewRow.
        Public Sub AddNewRow()
            If GridControl Is Nothing Then Return
            Dim source = CurrencyManagerOf()
            Dim rowHandle As Integer
            If source IsNot Nothing Then
                source.AddNew()
                rowHandle = source.Position
            Else
                rowHandle = GridControl.Rows.Add()
            End If
            ' The new item is already in the list and is focused by its row index, so InitNewRow
            ' gets that index. DevExpress instead focuses its new item row and passes
            ' NewItemRowHandle.
            FocusedRowHandle = rowHandle
            RaiseEvent InitNewRow(Me, New InitNewRowEventArgs(rowHandle))
        End Sub

        Public Sub DeleteSelectedRows()
            Dim source = CurrencyManagerOf()
            For Each rowHandle In GetSelectedRows().Reverse()
                If OnRowDeleting(rowHandle) Then Continue For
                If source IsNot Nothing Then source.RemoveAt(rowHandle) Else GridControl.Rows.RemoveAt(rowHandle)
            Next
        End Sub

        ' Returns True where a handler cancels the deletion of the row.
        Protected Overridable Function OnRowDeleting(rowHandle As Integer) As Boolean
            Return False
        End Function

        ' True where the focused row's data row holds column errors.
        Public ReadOnly Property HasColumnErrors As Boolean
            Get
                Dim row = GetFocusedDataRow()
                Return row IsNot Nothing AndAlso row.GetColumnsInError().Length > 0
            End Get
        End Property

        Public Sub RefreshData()
            Dim source = CurrencyManagerOf()
            If source IsNot Nothing Then source.Refresh()
            If GridControl IsNot Nothing Then GridControl.Invalidate()
        End Sub

        Protected Function CurrencyManagerOf() As CurrencyManager
            If GridControl Is Nothing OrElse GridControl.DataSource Is Nothing OrElse GridControl.BindingContext Is Nothing Then Return Nothing
            Return TryCast(GridControl.BindingContext(GridControl.DataSource, GridControl.DataMember), CurrencyManager)
        End Function

        ' The view's column that a DataGridView column shows.
        Protected Function ColumnOf(column As DataGridViewColumn) As GridColumn
            Return Columns.ColumnByFieldName(If(String.IsNullOrEmpty(column.DataPropertyName), column.Name, column.DataPropertyName))
        End Function

        ' The DataGridView column that shows a field.
        Protected Function GridColumnOf(fieldName As String) As DataGridViewColumn
            If GridControl Is Nothing OrElse String.IsNullOrEmpty(fieldName) Then Return Nothing
            Return GridControl.Columns.Cast(Of DataGridViewColumn)().FirstOrDefault(
                Function(c) String.Equals(If(String.IsNullOrEmpty(c.DataPropertyName), c.Name, c.DataPropertyName), fieldName, StringComparison.OrdinalIgnoreCase))
        End Function

        ' A column whose field the data source lacks gets an unbound column of the grid.
        Protected Friend Overrides Sub DataBound()
            If IsShown Then
                For Each column In Columns.Where(Function(c) c.FieldName <> String.Empty AndAlso GridColumnOf(c.FieldName) Is Nothing)
                    GridControl.Columns.Add(column.FieldName, column.FieldName)
                Next
            End If
            MyBase.DataBound()
        End Sub

        ' Shows the columns that are Visible, by VisibleIndex and under their Caption.
        Public Overrides Sub LayoutChanged()
            If Not IsShown Then Return
            Dim grid = GridControl
            grid.ReadOnly = Not OptionsBehavior.Editable OrElse OptionsBehavior.ReadOnly
            If Columns.Count = 0 Then Return
            For Each gridColumn As DataGridViewColumn In grid.Columns
                Dim column = ColumnOf(gridColumn)
                gridColumn.Visible = column IsNot Nothing AndAlso column.Visible
                If column IsNot Nothing AndAlso column.Caption <> String.Empty Then gridColumn.HeaderText = column.Caption
            Next
            Dim order = Columns.Where(Function(c) c.Visible).OrderBy(Function(c) If(c.VisibleIndex < 0, Integer.MaxValue, c.VisibleIndex)).
                Select(Function(c) GridColumnOf(c.FieldName)).Where(Function(c) c IsNot Nothing).ToList()
            order.AddRange(grid.Columns.Cast(Of DataGridViewColumn)().Except(order).ToList())
            For Each gridColumn In order
                MoveToEnd(gridColumn)
            Next
        End Sub

        ' .NET's grid moves a column to the end at the last place, Mono's one past it.
        Private Sub MoveToEnd(column As DataGridViewColumn)
            Try
                column.DisplayIndex = GridControl.Columns.Count
            Catch ex As ArgumentOutOfRangeException
                column.DisplayIndex = GridControl.Columns.Count - 1
            End Try
        End Sub

        Protected Overrides Sub Attach(grid As GridControl)
            MyBase.Attach(grid)
            AddHandler grid.CurrentCellChanged, AddressOf Grid_CurrentCellChanged
            AddHandler grid.CellValueChanged, AddressOf Grid_CellValueChanged
            AddHandler grid.SelectionChanged, AddressOf Grid_SelectionChanged
            AddHandler grid.CellFormatting, AddressOf Grid_CellFormatting
        End Sub

        Protected Overrides Sub Detach(grid As GridControl)
            MyBase.Detach(grid)
            RemoveHandler grid.CurrentCellChanged, AddressOf Grid_CurrentCellChanged
            RemoveHandler grid.CellValueChanged, AddressOf Grid_CellValueChanged
            RemoveHandler grid.SelectionChanged, AddressOf Grid_SelectionChanged
            RemoveHandler grid.CellFormatting, AddressOf Grid_CellFormatting
        End Sub

        ' Leaving an edited row validates it: an invalid row takes the focus back, a valid one is posted to its data source.
        Private Sub Grid_CurrentCellChanged(sender As Object, e As EventArgs)
            If Not IsShown Then Return
            Dim previousRow = _focusedRow
            If _editedRow >= 0 AndAlso _editedRow = previousRow AndAlso FocusedRowHandle <> previousRow Then
                ' An invalid row here only gets the row's ErrorText and takes the focus back.
                ' DevExpress by default also shows a message box that asks the user to correct the
                ' value.
                If Not PostRow(previousRow) Then
                    GridControl.BeginInvoke(New MethodInvoker(Sub() FocusedRowHandle = previousRow))
                    Return
                End If
            End If
            Dim previousColumn = _focusedColumn
            _focusedRow = FocusedRowHandle
            _focusedColumn = FocusedColumn
            If _focusedRow <> previousRow Then RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(previousRow, _focusedRow))
            If _focusedColumn IsNot previousColumn Then RaiseEvent FocusedColumnChanged(Me, New FocusedColumnChangedEventArgs(previousColumn, _focusedColumn))
        End Sub

        Private Sub Grid_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs)
            If Not IsShown OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            _editedRow = e.RowIndex
            Dim gridColumn = GridControl.Columns(e.ColumnIndex)
            Dim column = ColumnOf(gridColumn)
            Dim value = GridControl.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
            If column IsNot Nothing AndAlso gridColumn.DataPropertyName = String.Empty Then
                RaiseEvent CustomUnboundColumnData(Me, New CustomColumnDataEventArgs(column, e.RowIndex, GetRow(e.RowIndex), value, False))
            End If
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(e.RowIndex, column, value))
        End Sub

        ' Raises ValidateRow for an edited row; a valid row is posted to its data source and RowUpdated follows.
        Private Function PostRow(rowHandle As Integer) As Boolean
            Dim row = GetRow(rowHandle)
            Dim args As New ValidateRowEventArgs(rowHandle, row)
            RaiseEvent ValidateRow(Me, args)
            If IsDataRow(rowHandle) Then GridControl.Rows(rowHandle).ErrorText = If(args.Valid, String.Empty, args.ErrorText)
            If Not args.Valid Then Return False
            _editedRow = -1
            Dim editable = TryCast(row, IEditableObject)
            If editable IsNot Nothing Then editable.EndEdit()
            RaiseEvent RowUpdated(Me, New RowObjectEventArgs(rowHandle, row))
            Return True
        End Function

        Private Sub Grid_SelectionChanged(sender As Object, e As EventArgs)
            If IsShown Then RaiseEvent SelectionChanged(Me, New SelectionChangedEventArgs(FocusedRowHandle))
        End Sub

        Private Sub Grid_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            If Not IsShown OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim gridColumn = GridControl.Columns(e.ColumnIndex)
            Dim column = ColumnOf(gridColumn)
            If column Is Nothing Then Return
            If gridColumn.DataPropertyName = String.Empty Then
                Dim data As New CustomColumnDataEventArgs(column, e.RowIndex, GetRow(e.RowIndex), e.Value, True)
                RaiseEvent CustomUnboundColumnData(Me, data)
                e.Value = data.Value
            End If
            Dim text As New CustomColumnDisplayTextEventArgs(column, e.RowIndex, e.Value, If(e.Value Is Nothing, String.Empty, Convert.ToString(e.Value)))
            RaiseEvent CustomColumnDisplayText(Me, text)
            If text.DisplayText <> Convert.ToString(e.Value) AndAlso e.DesiredType Is GetType(String) Then
                e.Value = text.DisplayText
                e.FormattingApplied = True
            End If
            OnCellFormatting(e.RowIndex, column, e)
        End Sub

        Protected Overridable Sub OnCellFormatting(rowHandle As Integer, column As GridColumn, e As DataGridViewCellFormattingEventArgs)
        End Sub
    End Class
End Namespace
