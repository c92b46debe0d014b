' Groups a products table, a purchase-details table, a general DataTable and DataSet, a column
' reference and a document id on one object, with a private label and logger.
Namespace Singletons
Friend Class ProductDataStore

    Private _Etiqueta As String
    Private _Log As Logger

    Public Property dtProductos As ElraDor.MbDataSet.ProductosDataTable
    Public Property dtDetalleCompras As ElraDor.MbDataSet.DetalleComprasDataTable
    Public Property dtPrincipal As DataTable
    Public Property ds As DataSet
    Public Property TableName As String
    Public Property EfectivoColum As DataColumn
    Public Property IDDocumento As Integer

    ''' <summary>
    ''' Only ds, TableName, EfectivoColum and IDDocumento get defaults here; dtProductos,
    ''' dtDetalleCompras and dtPrincipal stay Nothing until a caller assigns them.
    ''' </summary>
    Sub New()
        Me._ds = New DataSet
        Me._TableName = ""
        Me.EfectivoColum = Nothing
        Me.IDDocumento = 0
        Me._Etiqueta = ""
        Me._Log = New Logger("")
        Me._Log.Habilitado = True
    End Sub
End Class
End Namespace
