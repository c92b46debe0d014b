' Plain stand-in for DevExpress.XtraTreeList.Columns.TreeListColumn: a plain component naming a field that the TreeList's nodes show.
Namespace DevExpress.XtraTreeList.Columns
    Public Class TreeListColumn
        Inherits Component

        Public Property Name As String
        Public Property FieldName As String = String.Empty
        Public Property Caption As String = String.Empty
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
    End Class
End Namespace
