Namespace Singletons
Partial Friend NotInheritable Class InvoiceData

    ''' <summary>
    ''' The row of the table whose key is the code, or Nothing where none matches.
    ''' </summary>
    Public Function FindRow(ByVal code As String) As DataRow
        Return _invoiceTable.Rows.Find(code)
    End Function

End Class
End Namespace
