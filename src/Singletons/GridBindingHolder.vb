' Groups a banded grid column with its binding sources, a hashtable of catalogues and an
' MbDataSet.
Namespace Singletons
Friend NotInheritable Class GridBindingHolder
    Public Property Colum As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Public Property Bindings As New List(Of BindingSource)
    Public Property Catalogos As New Hashtable
    Public Property MbDataSet As ElraDor.MbDataSet

    Public Sub New(Optional ds As ElraDor.MbDataSet = Nothing)
        ' Without a dataset argument, a new empty MbDataSet is created.
        If ds Is Nothing Then
            MbDataSet = New ElraDor.MbDataSet
        Else
            MbDataSet = ds
        End If
    End Sub

End Class
End Namespace
