' Plain stand-in for DevExpress.XtraReports.UI.XtraReportBase: a Band with DataSource, DataMember and bands, that renders its data as text.
Namespace DevExpress.XtraReports.UI
    Public Class XtraReportBase
        Inherits Band

        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public ReadOnly Property Bands As New List(Of Band)

        ' The report's data as lines of tab-separated text, a header line of field names first.
        Protected Function DataLines() As List(Of String)
            Dim lines As New List(Of String)
            If DataSource Is Nothing Then Return lines
            Dim context As New BindingContext()
            Dim manager = DirectCast(context(DataSource, DataMember), CurrencyManager)
            Dim fields = manager.GetItemProperties().Cast(Of PropertyDescriptor)().ToList()
            lines.Add(String.Join(vbTab, fields.Select(Function(f) f.Name)))
            For Each row In manager.List
                lines.Add(String.Join(vbTab, fields.Select(Function(f) Convert.ToString(f.GetValue(row)))))
            Next
            Return lines
        End Function
    End Class
End Namespace
