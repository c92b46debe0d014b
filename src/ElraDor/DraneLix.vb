' Defines a strongly typed DataTable named "Documentos", nested in the partial class DraneLix,
' whose rows are of type DocumentosRow2. Each DataColumn field backs a read-only property, so
' callers reach a column directly instead of looking it up by name. The public constructor names
' the table and wraps column setup in BeginInit and EndInit. The Friend constructor copies
' settings from an existing table, and the protected one rebuilds the table during
' deserialization. Four events share the DocumentosRowChangeEventHandler2 delegate to report row
' changes and deletions.
Namespace ElraDor
Partial Class DraneLix
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class DocumentosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DocumentosRow2)

        ''' <summary>
        ''' Each column of the table has one field here, returned by its matching ...Column
        ''' property, so a field must be set before its property is used.
        ''' </summary>
        Private columnIDDocumento As Global.System.Data.DataColumn
        Private columnIDProveedor As Global.System.Data.DataColumn
        Private columnIDCliente As Global.System.Data.DataColumn
        Private columnNumSuc As Global.System.Data.DataColumn
        Private columnTipoMovimiento As Global.System.Data.DataColumn
        Private columnArea As Global.System.Data.DataColumn
        Private columnAlmacen As Global.System.Data.DataColumn
        Private columnFecha As Global.System.Data.DataColumn
        Private columnConcepto As Global.System.Data.DataColumn
        Private columnEstado As Global.System.Data.DataColumn
        Private columnCategoria1 As Global.System.Data.DataColumn
        Private columnCategoria2 As Global.System.Data.DataColumn
        Private columnNValor1 As Global.System.Data.DataColumn
        Private columnNValor2 As Global.System.Data.DataColumn
        Private columnFecha1 As Global.System.Data.DataColumn
        Private columnFecha2 As Global.System.Data.DataColumn
        Private columnFechaVencimiento As Global.System.Data.DataColumn
        Private columnIDObra As Global.System.Data.DataColumn
        Private columnIDCatalogo1 As Global.System.Data.DataColumn
        Private columnIDCatalogo2 As Global.System.Data.DataColumn
        Private columnConcepto2 As Global.System.Data.DataColumn
        Private columnIDPersonalizado As Global.System.Data.DataColumn
        Private columnEncadenamiento2 As Global.System.Data.DataColumn
        Private columnCampo1 As Global.System.Data.DataColumn
        Private columnCampo2 As Global.System.Data.DataColumn
        Private columnIDMantenimiento As Global.System.Data.DataColumn
        Private columnImporteAdicional1 As Global.System.Data.DataColumn
        Private columnImporteAdicional2 As Global.System.Data.DataColumn
        Private columnFechaAprobado1 As Global.System.Data.DataColumn
        Private columnFechaAprobado2 As Global.System.Data.DataColumn
        Private columnNoContabilizado As Global.System.Data.DataColumn
        Private columnUserAprobado1 As Global.System.Data.DataColumn
        Private columnUserAprobado2 As Global.System.Data.DataColumn
        Private columnCreatedBy As Global.System.Data.DataColumn
        Private columnCreatedTime As Global.System.Data.DataColumn
        Private columnImpresiones As Global.System.Data.DataColumn
        Private columnFechaFirma1 As Global.System.Data.DataColumn
        Private columnImpresiones2 As Global.System.Data.DataColumn
        Private columnFechaFirma2 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Typed counterparts of the DataTable row events, raised before and after a row changes or
        ''' is deleted.
        ''' </summary>
        Public Event DocumentosRowChanging As DocumentosRowChangeEventHandler2
        Public Event DocumentosRowChanged As DocumentosRowChangeEventHandler2
        Public Event DocumentosRowDeleting As DocumentosRowChangeEventHandler2
        Public Event DocumentosRowDeleted As DocumentosRowChangeEventHandler2

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Documentos"
            ' BeginInit and EndInit keep the table in initialization mode while InitializeColumns
            ' runs; EndInit leaves that mode only after the column setup call has returned.
            Me.BeginInit()
            Me.InitializeColumns()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' Only settings that differ from the source table's DataSet are copied. When a setting
            ' matches, this table keeps its default and takes the value from whatever DataSet it
            ' joins. For example, a case-sensitive table inside a case-insensitive DataSet carries
            ' CaseSensitive = True over.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two separate culture objects for the
            ' same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, with no comparison against
            ' the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base DataTable deserialization constructor restores the table from the
            ' serialized info. InitVars then runs, and InitializeColumns is not called here, so no
            ' columns are added a second time.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property IDDocumentoColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the stored field as is, without any lookup by name, so the result is
                ' Nothing until the field has been assigned.
                Return Me.columnIDDocumento
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property IDProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDProveedor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property IDClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDCliente
            End Get
        End Property

    End Class

End Class
End Namespace
