Namespace ElraDor
Partial Public Class DraneLix
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CamposPersonalizadosDataTable
        Inherits Global.System.Data.TypedTableBase(Of CamposPersonalizadosRow)
        
        Private columnIDPersonalizado As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CamposPersonalizados"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDPersonalizadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDPersonalizado
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CamposPersonalizadosRow
            Get
                Return CType(Me.Rows(index),CamposPersonalizadosRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddCamposPersonalizadosRow(ByVal row As CamposPersonalizadosRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewCamposPersonalizadosRow() As CamposPersonalizadosRow
            Return CType(Me.NewRow,CamposPersonalizadosRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CamposPersonalizadosDataTable = CType(MyBase.Clone,CamposPersonalizadosDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CamposPersonalizadosDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDPersonalizado = MyBase.Columns("IDPersonalizado")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDPersonalizado = New Global.System.Data.DataColumn("IDPersonalizado", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDPersonalizado)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CamposPersonalizadosRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CamposPersonalizadosRow)
        End Function

    End Class
    
    Partial Public Class DocumentosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DocumentosRow2
            Get
                Return CType(Me.Rows(index),DocumentosRow2)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocumentosDataTable = CType(MyBase.Clone,DocumentosDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocumentosDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDDocumento = MyBase.Columns("IDDocumento")
            Me.columnIDProveedor = MyBase.Columns("IDProveedor")
            Me.columnIDCliente = MyBase.Columns("IDCliente")
            Me.columnNumSuc = MyBase.Columns("NumSuc")
            Me.columnTipoMovimiento = MyBase.Columns("TipoMovimiento")
            Me.columnArea = MyBase.Columns("Area")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnConcepto = MyBase.Columns("Concepto")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnCategoria1 = MyBase.Columns("Categoria1")
            Me.columnCategoria2 = MyBase.Columns("Categoria2")
            Me.columnNValor1 = MyBase.Columns("NValor1")
            Me.columnNValor2 = MyBase.Columns("NValor2")
            Me.columnFecha1 = MyBase.Columns("Fecha1")
            Me.columnFecha2 = MyBase.Columns("Fecha2")
            Me.columnFechaVencimiento = MyBase.Columns("FechaVencimiento")
            Me.columnIDObra = MyBase.Columns("IDObra")
            Me.columnIDCatalogo1 = MyBase.Columns("IDCatalogo1")
            Me.columnIDCatalogo2 = MyBase.Columns("IDCatalogo2")
            Me.columnConcepto2 = MyBase.Columns("Concepto2")
            Me.columnIDPersonalizado = MyBase.Columns("IDPersonalizado")
            Me.columnEncadenamiento2 = MyBase.Columns("Encadenamiento2")
            Me.columnCampo1 = MyBase.Columns("Campo1")
            Me.columnCampo2 = MyBase.Columns("Campo2")
            Me.columnIDMantenimiento = MyBase.Columns("IDMantenimiento")
            Me.columnImporteAdicional1 = MyBase.Columns("ImporteAdicional1")
            Me.columnImporteAdicional2 = MyBase.Columns("ImporteAdicional2")
            Me.columnFechaAprobado1 = MyBase.Columns("FechaAprobado1")
            Me.columnFechaAprobado2 = MyBase.Columns("FechaAprobado2")
            Me.columnNoContabilizado = MyBase.Columns("NoContabilizado")
            Me.columnUserAprobado1 = MyBase.Columns("UserAprobado1")
            Me.columnUserAprobado2 = MyBase.Columns("UserAprobado2")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnCreatedTime = MyBase.Columns("CreatedTime")
            Me.columnImpresiones = MyBase.Columns("Impresiones")
            Me.columnFechaFirma1 = MyBase.Columns("FechaFirma1")
            Me.columnImpresiones2 = MyBase.Columns("Impresiones2")
            Me.columnFechaFirma2 = MyBase.Columns("FechaFirma2")
        End Sub

    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class InfoAdicionalDataTable
        Inherits Global.System.Data.TypedTableBase(Of InfoAdicionalRow)
        
        Private columnIDCabecera As Global.System.Data.DataColumn
        
        Private columnIDPersonalizado As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "InfoAdicional"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDCabeceraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDCabecera
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDPersonalizadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDPersonalizado
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As InfoAdicionalRow
            Get
                Return CType(Me.Rows(index),InfoAdicionalRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddInfoAdicionalRow(ByVal row As InfoAdicionalRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewInfoAdicionalRow() As InfoAdicionalRow
            Return CType(Me.NewRow,InfoAdicionalRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InfoAdicionalDataTable = CType(MyBase.Clone,InfoAdicionalDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InfoAdicionalDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDCabecera = MyBase.Columns("IDCabecera")
            Me.columnIDPersonalizado = MyBase.Columns("IDPersonalizado")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDCabecera = New Global.System.Data.DataColumn("IDCabecera", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDCabecera)
            Me.columnIDPersonalizado = New Global.System.Data.DataColumn("IDPersonalizado", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDPersonalizado)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InfoAdicionalRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InfoAdicionalRow)
        End Function

    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Productos_EquivalenciasDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProductEquivalenceRow)
        
        Private columnCod_Equivalencia As Global.System.Data.DataColumn
        
        Private columnCod_ProductoOrigen As Global.System.Data.DataColumn
        
        Private columnSec_Linea_Origen As Global.System.Data.DataColumn
        
        Private columnCod_Producto_Original As Global.System.Data.DataColumn
        
        Private columnCod_Producto_Destino As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Productos_Equivalencias"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cod_EquivalenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Equivalencia
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cod_ProductoOrigenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_ProductoOrigen
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Sec_Linea_OrigenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSec_Linea_Origen
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cod_Producto_OriginalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Producto_Original
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cod_Producto_DestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Producto_Destino
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProductEquivalenceRow
            Get
                Return CType(Me.Rows(index),ProductEquivalenceRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddProductos_EquivalenciasRow(ByVal row As ProductEquivalenceRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewProductos_EquivalenciasRow() As ProductEquivalenceRow
            Return CType(Me.NewRow,ProductEquivalenceRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Productos_EquivalenciasDataTable = CType(MyBase.Clone,Productos_EquivalenciasDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Productos_EquivalenciasDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCod_Equivalencia = MyBase.Columns("Cod_Equivalencia")
            Me.columnCod_ProductoOrigen = MyBase.Columns("Cod_ProductoOrigen")
            Me.columnSec_Linea_Origen = MyBase.Columns("Sec_Linea_Origen")
            Me.columnCod_Producto_Original = MyBase.Columns("Cod_Producto_Original")
            Me.columnCod_Producto_Destino = MyBase.Columns("Cod_Producto_Destino")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCod_Equivalencia = New Global.System.Data.DataColumn("Cod_Equivalencia", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Equivalencia)
            Me.columnCod_ProductoOrigen = New Global.System.Data.DataColumn("Cod_ProductoOrigen", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_ProductoOrigen)
            Me.columnSec_Linea_Origen = New Global.System.Data.DataColumn("Sec_Linea_Origen", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSec_Linea_Origen)
            Me.columnCod_Producto_Original = New Global.System.Data.DataColumn("Cod_Producto_Original", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Producto_Original)
            Me.columnCod_Producto_Destino = New Global.System.Data.DataColumn("Cod_Producto_Destino", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Producto_Destino)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProductEquivalenceRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProductEquivalenceRow)
        End Function

    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Productos_PedidosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProductOrderRow)
        
        Private columnSec_Linea_Pedido As Global.System.Data.DataColumn
        
        Private columnCod_Cliente As Global.System.Data.DataColumn
        
        Private columnCod_Proveedor As Global.System.Data.DataColumn
        
        Private columnCod_Producto As Global.System.Data.DataColumn
        
        Private columnCod_Producto_Sombra As Global.System.Data.DataColumn
        
        Private columnCod_Producto_Articulo As Global.System.Data.DataColumn
        
        Private columnCod_Producto_Articulo_Cliente As Global.System.Data.DataColumn
        
        Private columnCod_Almacen As Global.System.Data.DataColumn
        
        Private columnUnidades_Expedidas As Global.System.Data.DataColumn
        
        Private columnCod_Pedido_Cliente As Global.System.Data.DataColumn
        
        Private columnDet_Historial As Global.System.Data.DataColumn
        
        Private columnDet_Historial_Delegacion As Global.System.Data.DataColumn
        
        Private columnEst_Det_Pedido As Global.System.Data.DataColumn
        
        Private columnSec_Pedido As Global.System.Data.DataColumn
        
        Private columnSec_Trazabilidad_Escandallos As Global.System.Data.DataColumn
        
        Private columnSec_Trazabilidad_Transformaciones As Global.System.Data.DataColumn
        
        Private columnSec_Linea_Albaran As Global.System.Data.DataColumn
        
        Private columnLinea_Previsiones As Global.System.Data.DataColumn
        
        Private columnPendiente_Real_DatosPen As Global.System.Data.DataColumn
        
        Private columnOcupado As Global.System.Data.DataColumn
        
        Private columnPrecioCosteUltimaCompra As Global.System.Data.DataColumn
        
        Private columnPrecioCosteMedioCompras As Global.System.Data.DataColumn
        
        Private columnPrecioCosteMedioAlmacen As Global.System.Data.DataColumn
        
        Private columnPrecioCosteUltimoAlmacen As Global.System.Data.DataColumn
        
        Private columnPrecioCosteSinGastosAlmacen As Global.System.Data.DataColumn
        
        Private columnPrecioCosteSinGastosCompras As Global.System.Data.DataColumn
        
        Private columnImporte_Bruto As Global.System.Data.DataColumn
        
        Private columnImporte_Neto As Global.System.Data.DataColumn
        
        Private columnFechaServido As Global.System.Data.DataColumn
        
        Private columnCod_Producto_ABC As Global.System.Data.DataColumn
        
        Private columnEst_Ajuste As Global.System.Data.DataColumn
        
        Private columnFechaRecepcion As Global.System.Data.DataColumn
        
        Private columnFechaEntralmacen As Global.System.Data.DataColumn
        
        Private columnEscandallos As Global.System.Data.DataColumn
        
        Private columnAcumulados As Global.System.Data.DataColumn
        
        Private columnSec_Cierre_Diario As Global.System.Data.DataColumn
        
        Private columnAcumulados_Inventario As Global.System.Data.DataColumn
        
        Private columnEscandallos_Inventario As Global.System.Data.DataColumn
        
        Private columnImporte_Neto_Atributos As Global.System.Data.DataColumn
        
        Private columnImporte_Neto_sin_Atributos As Global.System.Data.DataColumn
        
        Private columnImporte_Bruto_sin_Atributos As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Productos_Pedidos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Sec_Linea_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSec_Linea_Pedido
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cod_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Cliente
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cod_ProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Proveedor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cod_ProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Producto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cod_Producto_SombraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Producto_Sombra
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cod_Producto_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Producto_Articulo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cod_Producto_Articulo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Producto_Articulo_Cliente
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cod_AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Almacen
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Unidades_ExpedidasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades_Expedidas
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cod_Pedido_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Pedido_Cliente
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Det_HistorialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDet_Historial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Det_Historial_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDet_Historial_Delegacion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Est_Det_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEst_Det_Pedido
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Sec_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSec_Pedido
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Sec_Trazabilidad_EscandallosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSec_Trazabilidad_Escandallos
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Sec_Trazabilidad_TransformacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSec_Trazabilidad_Transformaciones
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Sec_Linea_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSec_Linea_Albaran
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Linea_PrevisionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Previsiones
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Pendiente_Real_DatosPenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPendiente_Real_DatosPen
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OcupadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOcupado
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrecioCosteUltimaCompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioCosteUltimaCompra
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrecioCosteMedioComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioCosteMedioCompras
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrecioCosteMedioAlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioCosteMedioAlmacen
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrecioCosteUltimoAlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioCosteUltimoAlmacen
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrecioCosteSinGastosAlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioCosteSinGastosAlmacen
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrecioCosteSinGastosComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioCosteSinGastosCompras
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe_BrutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Bruto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe_NetoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Neto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FechaServidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaServido
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cod_Producto_ABCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Producto_ABC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Est_AjusteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEst_Ajuste
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FechaRecepcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaRecepcion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FechaEntralmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaEntralmacen
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EscandallosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEscandallos
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AcumuladosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcumulados
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Sec_Cierre_DiarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSec_Cierre_Diario
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Acumulados_InventarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcumulados_Inventario
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Escandallos_InventarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEscandallos_Inventario
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe_Neto_AtributosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Neto_Atributos
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe_Neto_sin_AtributosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Neto_sin_Atributos
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe_Bruto_sin_AtributosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Bruto_sin_Atributos
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProductOrderRow
            Get
                Return CType(Me.Rows(index),ProductOrderRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddProductos_PedidosRow(ByVal row As ProductOrderRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewProductos_PedidosRow() As ProductOrderRow
            Return CType(Me.NewRow,ProductOrderRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Productos_PedidosDataTable = CType(MyBase.Clone,Productos_PedidosDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Productos_PedidosDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSec_Linea_Pedido = MyBase.Columns("Sec_Linea_Pedido")
            Me.columnCod_Cliente = MyBase.Columns("Cod_Cliente")
            Me.columnCod_Proveedor = MyBase.Columns("Cod_Proveedor")
            Me.columnCod_Producto = MyBase.Columns("Cod_Producto")
            Me.columnCod_Producto_Sombra = MyBase.Columns("Cod_Producto_Sombra")
            Me.columnCod_Producto_Articulo = MyBase.Columns("Cod_Producto_Articulo")
            Me.columnCod_Producto_Articulo_Cliente = MyBase.Columns("Cod_Producto_Articulo_Cliente")
            Me.columnCod_Almacen = MyBase.Columns("Cod_Almacen")
            Me.columnUnidades_Expedidas = MyBase.Columns("Unidades_Expedidas")
            Me.columnCod_Pedido_Cliente = MyBase.Columns("Cod_Pedido_Cliente")
            Me.columnDet_Historial = MyBase.Columns("Det_Historial")
            Me.columnDet_Historial_Delegacion = MyBase.Columns("Det_Historial_Delegacion")
            Me.columnEst_Det_Pedido = MyBase.Columns("Est_Det_Pedido")
            Me.columnSec_Pedido = MyBase.Columns("Sec_Pedido")
            Me.columnSec_Trazabilidad_Escandallos = MyBase.Columns("Sec_Trazabilidad_Escandallos")
            Me.columnSec_Trazabilidad_Transformaciones = MyBase.Columns("Sec_Trazabilidad_Transformaciones")
            Me.columnSec_Linea_Albaran = MyBase.Columns("Sec_Linea_Albaran")
            Me.columnLinea_Previsiones = MyBase.Columns("Linea_Previsiones")
            Me.columnPendiente_Real_DatosPen = MyBase.Columns("Pendiente_Real_DatosPen")
            Me.columnOcupado = MyBase.Columns("Ocupado")
            Me.columnPrecioCosteUltimaCompra = MyBase.Columns("PrecioCosteUltimaCompra")
            Me.columnPrecioCosteMedioCompras = MyBase.Columns("PrecioCosteMedioCompras")
            Me.columnPrecioCosteMedioAlmacen = MyBase.Columns("PrecioCosteMedioAlmacen")
            Me.columnPrecioCosteUltimoAlmacen = MyBase.Columns("PrecioCosteUltimoAlmacen")
            Me.columnPrecioCosteSinGastosAlmacen = MyBase.Columns("PrecioCosteSinGastosAlmacen")
            Me.columnPrecioCosteSinGastosCompras = MyBase.Columns("PrecioCosteSinGastosCompras")
            Me.columnImporte_Bruto = MyBase.Columns("Importe_Bruto")
            Me.columnImporte_Neto = MyBase.Columns("Importe_Neto")
            Me.columnFechaServido = MyBase.Columns("FechaServido")
            Me.columnCod_Producto_ABC = MyBase.Columns("Cod_Producto_ABC")
            Me.columnEst_Ajuste = MyBase.Columns("Est_Ajuste")
            Me.columnFechaRecepcion = MyBase.Columns("FechaRecepcion")
            Me.columnFechaEntralmacen = MyBase.Columns("FechaEntralmacen")
            Me.columnEscandallos = MyBase.Columns("Escandallos")
            Me.columnAcumulados = MyBase.Columns("Acumulados")
            Me.columnSec_Cierre_Diario = MyBase.Columns("Sec_Cierre_Diario")
            Me.columnAcumulados_Inventario = MyBase.Columns("Acumulados_Inventario")
            Me.columnEscandallos_Inventario = MyBase.Columns("Escandallos_Inventario")
            Me.columnImporte_Neto_Atributos = MyBase.Columns("Importe_Neto_Atributos")
            Me.columnImporte_Neto_sin_Atributos = MyBase.Columns("Importe_Neto_sin_Atributos")
            Me.columnImporte_Bruto_sin_Atributos = MyBase.Columns("Importe_Bruto_sin_Atributos")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSec_Linea_Pedido = New Global.System.Data.DataColumn("Sec_Linea_Pedido", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSec_Linea_Pedido)
            Me.columnCod_Cliente = New Global.System.Data.DataColumn("Cod_Cliente", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Cliente)
            Me.columnCod_Proveedor = New Global.System.Data.DataColumn("Cod_Proveedor", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Proveedor)
            Me.columnCod_Producto = New Global.System.Data.DataColumn("Cod_Producto", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Producto)
            Me.columnCod_Producto_Sombra = New Global.System.Data.DataColumn("Cod_Producto_Sombra", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Producto_Sombra)
            Me.columnCod_Producto_Articulo = New Global.System.Data.DataColumn("Cod_Producto_Articulo", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Producto_Articulo)
            Me.columnCod_Producto_Articulo_Cliente = New Global.System.Data.DataColumn("Cod_Producto_Articulo_Cliente", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Producto_Articulo_Cliente)
            Me.columnCod_Almacen = New Global.System.Data.DataColumn("Cod_Almacen", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Almacen)
            Me.columnUnidades_Expedidas = New Global.System.Data.DataColumn("Unidades_Expedidas", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades_Expedidas)
            Me.columnCod_Pedido_Cliente = New Global.System.Data.DataColumn("Cod_Pedido_Cliente", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Pedido_Cliente)
            Me.columnDet_Historial = New Global.System.Data.DataColumn("Det_Historial", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDet_Historial)
            Me.columnDet_Historial_Delegacion = New Global.System.Data.DataColumn("Det_Historial_Delegacion", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDet_Historial_Delegacion)
            Me.columnEst_Det_Pedido = New Global.System.Data.DataColumn("Est_Det_Pedido", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEst_Det_Pedido)
            Me.columnSec_Pedido = New Global.System.Data.DataColumn("Sec_Pedido", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSec_Pedido)
            Me.columnSec_Trazabilidad_Escandallos = New Global.System.Data.DataColumn("Sec_Trazabilidad_Escandallos", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSec_Trazabilidad_Escandallos)
            Me.columnSec_Trazabilidad_Transformaciones = New Global.System.Data.DataColumn("Sec_Trazabilidad_Transformaciones", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSec_Trazabilidad_Transformaciones)
            Me.columnSec_Linea_Albaran = New Global.System.Data.DataColumn("Sec_Linea_Albaran", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSec_Linea_Albaran)
            Me.columnLinea_Previsiones = New Global.System.Data.DataColumn("Linea_Previsiones", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Previsiones)
            Me.columnPendiente_Real_DatosPen = New Global.System.Data.DataColumn("Pendiente_Real_DatosPen", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPendiente_Real_DatosPen)
            Me.columnOcupado = New Global.System.Data.DataColumn("Ocupado", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOcupado)
            Me.columnPrecioCosteUltimaCompra = New Global.System.Data.DataColumn("PrecioCosteUltimaCompra", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioCosteUltimaCompra)
            Me.columnPrecioCosteMedioCompras = New Global.System.Data.DataColumn("PrecioCosteMedioCompras", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioCosteMedioCompras)
            Me.columnPrecioCosteMedioAlmacen = New Global.System.Data.DataColumn("PrecioCosteMedioAlmacen", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioCosteMedioAlmacen)
            Me.columnPrecioCosteUltimoAlmacen = New Global.System.Data.DataColumn("PrecioCosteUltimoAlmacen", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioCosteUltimoAlmacen)
            Me.columnPrecioCosteSinGastosAlmacen = New Global.System.Data.DataColumn("PrecioCosteSinGastosAlmacen", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioCosteSinGastosAlmacen)
            Me.columnPrecioCosteSinGastosCompras = New Global.System.Data.DataColumn("PrecioCosteSinGastosCompras", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioCosteSinGastosCompras)
            Me.columnImporte_Bruto = New Global.System.Data.DataColumn("Importe_Bruto", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Bruto)
            Me.columnImporte_Neto = New Global.System.Data.DataColumn("Importe_Neto", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Neto)
            Me.columnFechaServido = New Global.System.Data.DataColumn("FechaServido", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaServido)
            Me.columnCod_Producto_ABC = New Global.System.Data.DataColumn("Cod_Producto_ABC", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Producto_ABC)
            Me.columnEst_Ajuste = New Global.System.Data.DataColumn("Est_Ajuste", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEst_Ajuste)
            Me.columnFechaRecepcion = New Global.System.Data.DataColumn("FechaRecepcion", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaRecepcion)
            Me.columnFechaEntralmacen = New Global.System.Data.DataColumn("FechaEntralmacen", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaEntralmacen)
            Me.columnEscandallos = New Global.System.Data.DataColumn("Escandallos", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEscandallos)
            Me.columnAcumulados = New Global.System.Data.DataColumn("Acumulados", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcumulados)
            Me.columnSec_Cierre_Diario = New Global.System.Data.DataColumn("Sec_Cierre_Diario", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSec_Cierre_Diario)
            Me.columnAcumulados_Inventario = New Global.System.Data.DataColumn("Acumulados_Inventario", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcumulados_Inventario)
            Me.columnEscandallos_Inventario = New Global.System.Data.DataColumn("Escandallos_Inventario", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEscandallos_Inventario)
            Me.columnImporte_Neto_Atributos = New Global.System.Data.DataColumn("Importe_Neto_Atributos", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Neto_Atributos)
            Me.columnImporte_Neto_sin_Atributos = New Global.System.Data.DataColumn("Importe_Neto_sin_Atributos", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Neto_sin_Atributos)
            Me.columnImporte_Bruto_sin_Atributos = New Global.System.Data.DataColumn("Importe_Bruto_sin_Atributos", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Bruto_sin_Atributos)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProductOrderRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProductOrderRow)
        End Function

    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CamposPersonalizadosRow
        Inherits Global.System.Data.DataRow
        
        Private tableCamposPersonalizados As CamposPersonalizadosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCamposPersonalizados = CType(Me.Table,CamposPersonalizadosDataTable)
        End Sub

    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DocumentosDetalleRow2
        Inherits Global.System.Data.DataRow
        
        Private tableDocumentosDetalle As DocumentosDetalleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocumentosDetalle = CType(Me.Table,DocumentosDetalleDataTable)
        End Sub

    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DocumentosRow2
        Inherits Global.System.Data.DataRow
        
        Private tableDocumentos As DocumentosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocumentos = CType(Me.Table,DocumentosDataTable)
        End Sub

    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class InfoAdicionalRow
        Inherits Global.System.Data.DataRow
        
        Private tableInfoAdicional As InfoAdicionalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInfoAdicional = CType(Me.Table,InfoAdicionalDataTable)
        End Sub

    End Class
    
    Partial Public Class ProductOrderRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._productOrdersTable = CType(Me.Table,Productos_PedidosDataTable)
        End Sub

    End Class
    
    Public Delegate Sub DocumentosDetalleRowChangeEventHandler2(ByVal sender As Object, ByVal e As DocumentosDetalleRowChangeEvent)
    
    Public Delegate Sub DocumentosRowChangeEventHandler2(ByVal sender As Object, ByVal e As DocumentosRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class DocumentosDetalleRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DocumentosDetalleRow2
        
        Private eventAction As Global.System.Data.DataRowAction
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DocumentosDetalleRow2, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DocumentosDetalleRow2
            Get
                Return Me.eventRow
            End Get
        End Property
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class DocumentosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DocumentosRow2
        
        Private eventAction As Global.System.Data.DataRowAction
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As DocumentosRow2, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DocumentosRow2
            Get
                Return Me.eventRow
            End Get
        End Property
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
End Namespace
