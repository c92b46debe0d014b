' Carries a report DataSet plus the ID, parent-ID and sub-table names that callers set.
Namespace Singletons
Public NotInheritable Class GridReportForm

    Sub New()
        InitializeComponent()
    End Sub

    Public Event Callback As DataSetHandler

    Public Property Data As DataSet = New DataSet
    Public Property ParentIDFieldName As String = ""
    Public Property IDFieldName As String = ""


    Public Property SubTable As String = ""

    ''' <summary>
    ''' ByRef lets a handler swap in a different DataSet.
    ''' </summary>
    Public Delegate Sub DataSetHandler(ByRef ds As DataSet)


End Class
End Namespace
