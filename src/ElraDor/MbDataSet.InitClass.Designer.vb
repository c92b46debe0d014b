Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class MbDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "SYSAVIA"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/SYSAVIA.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableClientes = New ClientesDataTable()
        MyBase.Tables.Add(Me.tableClientes)
        Me.tableCamposPersonalizados = New CamposPersonalizadosDataTable()
        MyBase.Tables.Add(Me.tableCamposPersonalizados)
        Me.tableTiposMovimiento = New TiposMovimientoDataTable()
        MyBase.Tables.Add(Me.tableTiposMovimiento)
        Me.tableDocumentos = New DocumentosDataTable(false)
        MyBase.Tables.Add(Me.tableDocumentos)
        Me.tableInfoAdicional = New InfoAdicionalDataTable()
        MyBase.Tables.Add(Me.tableInfoAdicional)
        Me.tableProductos = New ProductosDataTable(false)
        MyBase.Tables.Add(Me.tableProductos)
        Me.tableProveedores = New ProveedoresDataTable()
        MyBase.Tables.Add(Me.tableProveedores)
        Me.tableSucursales = New SucursalesDataTable(false)
        MyBase.Tables.Add(Me.tableSucursales)
        Me.tableAreas = New AreasDataTable()
        MyBase.Tables.Add(Me.tableAreas)
        Me.tableAlmacenes = New AlmacenesDataTable()
        MyBase.Tables.Add(Me.tableAlmacenes)
        Me.tableValoresPersonalizados = New ValoresPersonalizadosDataTable()
        MyBase.Tables.Add(Me.tableValoresPersonalizados)
        Me.tableDocumentosDetalle = New DocumentosDetalleDataTable()
        MyBase.Tables.Add(Me.tableDocumentosDetalle)
        Me.tableObras = New ObrasDataTable()
        MyBase.Tables.Add(Me.tableObras)
        Me.tableCatalogos1 = New Catalogos1DataTable()
        MyBase.Tables.Add(Me.tableCatalogos1)
        Me.tableCatalogos2 = New Catalogos2DataTable()
        MyBase.Tables.Add(Me.tableCatalogos2)
        Me.tableDocumentosRelacionados = New DocumentosRelacionadosDataTable()
        MyBase.Tables.Add(Me.tableDocumentosRelacionados)
        Me.tableCHEQUES = New CHEQUESDataTable()
        MyBase.Tables.Add(Me.tableCHEQUES)
        Me.tableListadoPagos = New ListadoPagosDataTable()
        MyBase.Tables.Add(Me.tableListadoPagos)
        Me.tableTiposProductos = New TiposProductosDataTable()
        MyBase.Tables.Add(Me.tableTiposProductos)
        Me.table_SystemMenu = New _SystemMenuDataTable()
        MyBase.Tables.Add(Me.table_SystemMenu)
        Me.tableProductos_Imagenes = New Productos_ImagenesDataTable()
        MyBase.Tables.Add(Me.tableProductos_Imagenes)
        Me.tableProductos_PromocionesGlobales = New Productos_PromocionesGlobalesDataTable()
        MyBase.Tables.Add(Me.tableProductos_PromocionesGlobales)
        Me.tableDetalleCompras_RecepcionFactura = New DetalleCompras_RecepcionFacturaDataTable()
        MyBase.Tables.Add(Me.tableDetalleCompras_RecepcionFactura)
        Me.tableDocumentos_Incidencias = New Documentos_IncidenciasDataTable()
        MyBase.Tables.Add(Me.tableDocumentos_Incidencias)
        Me.tableCONFIGURACIONES = New CONFIGURACIONESDataTable()
        MyBase.Tables.Add(Me.tableCONFIGURACIONES)
        Me.tableDetalleCompras = New DetalleComprasDataTable(false)
        MyBase.Tables.Add(Me.tableDetalleCompras)
        Me.tableBancos = New BancosDataTable()
        MyBase.Tables.Add(Me.tableBancos)
        Me.tableGrupos = New GruposDataTable()
        MyBase.Tables.Add(Me.tableGrupos)
        Me.tableCategorias = New CategoriasDataTable()
        MyBase.Tables.Add(Me.tableCategorias)
        Me.relationFK_DetalleCompras_Documentos = New Global.System.Data.DataRelation("FK_DetalleCompras_Documentos", New Global.System.Data.DataColumn() {Me.tableDocumentos.IDDocumentoColumn}, New Global.System.Data.DataColumn() {Me.tableDetalleCompras.IDDocumentoColumn}, False)
        Me.Relations.Add(Me.relationFK_DetalleCompras_Documentos)
        Me.relationFK_DetalleCompras_Productos = New Global.System.Data.DataRelation("FK_DetalleCompras_Productos", New Global.System.Data.DataColumn() {Me.tableProductos.IDProductoColumn}, New Global.System.Data.DataColumn() {Me.tableDetalleCompras.IDProductoColumn}, False)
        Me.Relations.Add(Me.relationFK_DetalleCompras_Productos)
        Me.relationFK_Documentos_Proveedores = New Global.System.Data.DataRelation("FK_Documentos_Proveedores", New Global.System.Data.DataColumn() {Me.tableProveedores.IDProveedorColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos.IDProveedorColumn}, False)
        Me.Relations.Add(Me.relationFK_Documentos_Proveedores)
        Me.relationFK_Documentos_Sucursales = New Global.System.Data.DataRelation("FK_Documentos_Sucursales", New Global.System.Data.DataColumn() {Me.tableSucursales.NumSucColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos.NumSucColumn}, False)
        Me.Relations.Add(Me.relationFK_Documentos_Sucursales)
        Me.relationFK_Documentos_TiposMovimiento = New Global.System.Data.DataRelation("FK_Documentos_TiposMovimiento", New Global.System.Data.DataColumn() {Me.tableTiposMovimiento.TipoMovimientoColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos.TipoMovimientoColumn}, False)
        Me.Relations.Add(Me.relationFK_Documentos_TiposMovimiento)
        Me.relationFK_InfoAdicional_CamposPersonalizados = New Global.System.Data.DataRelation("FK_InfoAdicional_CamposPersonalizados", New Global.System.Data.DataColumn() {Me.tableCamposPersonalizados.IDCampoPersonalizadoColumn}, New Global.System.Data.DataColumn() {Me.tableInfoAdicional.IDCampoPersonalizadoColumn}, False)
        Me.Relations.Add(Me.relationFK_InfoAdicional_CamposPersonalizados)
        Me.relationFK_InfoAdicional_Documentos = New Global.System.Data.DataRelation("FK_InfoAdicional_Documentos", New Global.System.Data.DataColumn() {Me.tableDocumentos.IDDocumentoColumn}, New Global.System.Data.DataColumn() {Me.tableInfoAdicional.IDDocumentoColumn}, False)
        Me.Relations.Add(Me.relationFK_InfoAdicional_Documentos)
        Me.relationFK_Documentos_Clientes = New Global.System.Data.DataRelation("FK_Documentos_Clientes", New Global.System.Data.DataColumn() {Me.tableClientes.IDClienteColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos.IDClienteColumn}, False)
        Me.Relations.Add(Me.relationFK_Documentos_Clientes)
        Me.relationFK_Documentos_Almacenes = New Global.System.Data.DataRelation("FK_Documentos_Almacenes", New Global.System.Data.DataColumn() {Me.tableAlmacenes.AlmacenColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos.AlmacenColumn}, False)
        Me.Relations.Add(Me.relationFK_Documentos_Almacenes)
        Me.relationFK_Documentos_Areas = New Global.System.Data.DataRelation("FK_Documentos_Areas", New Global.System.Data.DataColumn() {Me.tableAreas.AreaColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos.AreaColumn}, False)
        Me.Relations.Add(Me.relationFK_Documentos_Areas)
        Me.relationFK_ValoresPersonalizados_CamposPersonalizados = New Global.System.Data.DataRelation("FK_ValoresPersonalizados_CamposPersonalizados", New Global.System.Data.DataColumn() {Me.tableCamposPersonalizados.IDCampoPersonalizadoColumn}, New Global.System.Data.DataColumn() {Me.tableValoresPersonalizados.IDCampoPersonalizadoColumn}, False)
        Me.Relations.Add(Me.relationFK_ValoresPersonalizados_CamposPersonalizados)
        Me.relationFK_DocumentosDetalle_Documentos = New Global.System.Data.DataRelation("FK_DocumentosDetalle_Documentos", New Global.System.Data.DataColumn() {Me.tableDocumentos.IDDocumentoColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentosDetalle.IDDocumentoColumn}, False)
        Me.Relations.Add(Me.relationFK_DocumentosDetalle_Documentos)
        Me.relationFK_Documentos_Obras = New Global.System.Data.DataRelation("FK_Documentos_Obras", New Global.System.Data.DataColumn() {Me.tableObras.IDObraColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentos.IDObraColumn}, False)
        Me.Relations.Add(Me.relationFK_Documentos_Obras)
        Me.relationFK_Documentos_Catalogos1 = New Global.System.Data.DataRelation("FK_Documentos_Catalogos1", New Global.System.Data.DataColumn() {Me.tableCatalogos1.IDCatalogo1Column}, New Global.System.Data.DataColumn() {Me.tableDocumentos.IDCatalogo1Column}, False)
        Me.Relations.Add(Me.relationFK_Documentos_Catalogos1)
        Me.relationFK_Documentos_Catalogos2 = New Global.System.Data.DataRelation("FK_Documentos_Catalogos2", New Global.System.Data.DataColumn() {Me.tableCatalogos2.IDCatalogo2Column}, New Global.System.Data.DataColumn() {Me.tableDocumentos.IDCatalogo2Column}, False)
        Me.Relations.Add(Me.relationFK_Documentos_Catalogos2)
        Me.relationFK_DocumentosRelacionados_Documentos = New Global.System.Data.DataRelation("FK_DocumentosRelacionados_Documentos", New Global.System.Data.DataColumn() {Me.tableDocumentos.IDDocumentoColumn}, New Global.System.Data.DataColumn() {Me.tableDocumentosRelacionados.IDDocumentoColumn}, False)
        Me.Relations.Add(Me.relationFK_DocumentosRelacionados_Documentos)
        Me.relationFK_CHEQUES_TiposMovimiento = New Global.System.Data.DataRelation("FK_CHEQUES_TiposMovimiento", New Global.System.Data.DataColumn() {Me.tableTiposMovimiento.TipoMovimientoColumn}, New Global.System.Data.DataColumn() {Me.tableCHEQUES.TipoMovimientoColumn}, False)
        Me.Relations.Add(Me.relationFK_CHEQUES_TiposMovimiento)
        Me.relationFK_CHEQUES_Bancos = New Global.System.Data.DataRelation("FK_CHEQUES_Bancos", New Global.System.Data.DataColumn() {Me.tableBancos.CuentaBancariaColumn}, New Global.System.Data.DataColumn() {Me.tableCHEQUES.CuentaBancariaColumn}, False)
        Me.Relations.Add(Me.relationFK_CHEQUES_Bancos)
        Me.relationFK_Productos_TiposProductos = New Global.System.Data.DataRelation("FK_Productos_TiposProductos", New Global.System.Data.DataColumn() {Me.tableTiposProductos.IDTipoProdColumn}, New Global.System.Data.DataColumn() {Me.tableProductos.IDTipoProdColumn}, False)
        Me.Relations.Add(Me.relationFK_Productos_TiposProductos)
        Me.relationFK_Productos_Imagenes_Productos = New Global.System.Data.DataRelation("FK_Productos_Imagenes_Productos", New Global.System.Data.DataColumn() {Me.tableProductos.IDProductoColumn}, New Global.System.Data.DataColumn() {Me.tableProductos_Imagenes.IDProductoColumn}, False)
        Me.Relations.Add(Me.relationFK_Productos_Imagenes_Productos)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeClientes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCamposPersonalizados() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTiposMovimiento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDocumentos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeInfoAdicional() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeProductos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeProveedores() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSucursales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeAreas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeAlmacenes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeValoresPersonalizados() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDocumentosDetalle() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeObras() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCatalogos1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCatalogos2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDocumentosRelacionados() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCHEQUES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeListadoPagos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTiposProductos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerialize_SystemMenu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeProductos_Imagenes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeProductos_PromocionesGlobales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDetalleCompras_RecepcionFactura() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDocumentos_Incidencias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCONFIGURACIONES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDetalleCompras() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBancos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeGrupos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCategorias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As MbDataSet = New MbDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
End Class
End Namespace
