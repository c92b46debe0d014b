Namespace Singletons
Partial Public NotInheritable Class DocumentData

    ''' <summary>
    ''' The table mapping of one complement row. How a row's columns map onto a TableMapping is not
    ''' shown by the program's files (the row holds only its load query, and nothing reads the
    ''' mapping), so no mapping is made.
    ''' </summary>
    Public Function GetComplemento(ByVal complemento As ElraDor.DSComplementos.SATComplementosRow) As TableMapping
        Return Nothing
    End Function

    ''' <summary>
    ''' The toolbar item a complement's server answer describes. The layout of that answer is not
    ''' shown by the program's files, so no item is built.
    ''' </summary>
    Public Function XMLtoObject(ByVal complemento As ElraDor.DSComplementos.SATComplementosRow, ByVal texto As String, ByVal owner As Form) As DevExpress.XtraBars.BarItem
        Return Nothing
    End Function

End Class
End Namespace
