Option Strict Off
Option Explicit On

Namespace ElraDor
Friend NotInheritable Partial Class MbDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableClientes As ClientesDataTable
    
    Private tableCamposPersonalizados As CamposPersonalizadosDataTable
    
    Private tableTiposMovimiento As TiposMovimientoDataTable
    
    Private tableDocumentos As DocumentosDataTable
    
    Private tableInfoAdicional As InfoAdicionalDataTable
    
    Private tableProductos As ProductosDataTable
    
    Private tableProveedores As ProveedoresDataTable
    
    Private tableSucursales As SucursalesDataTable
    
    Private tableAreas As AreasDataTable
    
    Private tableAlmacenes As AlmacenesDataTable
    
    Private tableValoresPersonalizados As ValoresPersonalizadosDataTable
    
    Private tableDocumentosDetalle As DocumentosDetalleDataTable
    
    Private tableObras As ObrasDataTable
    
    Private tableCatalogos1 As Catalogos1DataTable
    
    Private tableCatalogos2 As Catalogos2DataTable
    
    Private tableDocumentosRelacionados As DocumentosRelacionadosDataTable
    
    Private tableCHEQUES As CHEQUESDataTable
    
    Private tableListadoPagos As ListadoPagosDataTable
    
    Private tableTiposProductos As TiposProductosDataTable
    
    Private table_SystemMenu As _SystemMenuDataTable
    
    Private tableProductos_Imagenes As Productos_ImagenesDataTable
    
    Private tableProductos_PromocionesGlobales As Productos_PromocionesGlobalesDataTable
    
    Private tableDetalleCompras_RecepcionFactura As DetalleCompras_RecepcionFacturaDataTable
    
    Private tableDocumentos_Incidencias As Documentos_IncidenciasDataTable
    
    Private tableCONFIGURACIONES As CONFIGURACIONESDataTable
    
    Private tableDetalleCompras As DetalleComprasDataTable
    
    Private tableBancos As BancosDataTable
    
    Private tableGrupos As GruposDataTable
    
    Private tableCategorias As CategoriasDataTable
    
    Private relationFK_DetalleCompras_Documentos As Global.System.Data.DataRelation
    
    Private relationFK_DetalleCompras_Productos As Global.System.Data.DataRelation
    
    Private relationFK_Documentos_Proveedores As Global.System.Data.DataRelation
    
    Private relationFK_Documentos_Sucursales As Global.System.Data.DataRelation
    
    Private relationFK_Documentos_TiposMovimiento As Global.System.Data.DataRelation
    
    Private relationFK_InfoAdicional_CamposPersonalizados As Global.System.Data.DataRelation
    
    Private relationFK_InfoAdicional_Documentos As Global.System.Data.DataRelation
    
    Private relationFK_Documentos_Clientes As Global.System.Data.DataRelation
    
    Private relationFK_Documentos_Almacenes As Global.System.Data.DataRelation
    
    Private relationFK_Documentos_Areas As Global.System.Data.DataRelation
    
    Private relationFK_ValoresPersonalizados_CamposPersonalizados As Global.System.Data.DataRelation
    
    Private relationFK_DocumentosDetalle_Documentos As Global.System.Data.DataRelation
    
    Private relationFK_Documentos_Obras As Global.System.Data.DataRelation
    
    Private relationFK_Documentos_Catalogos1 As Global.System.Data.DataRelation
    
    Private relationFK_Documentos_Catalogos2 As Global.System.Data.DataRelation
    
    Private relationFK_DocumentosRelacionados_Documentos As Global.System.Data.DataRelation
    
    Private relationFK_CHEQUES_TiposMovimiento As Global.System.Data.DataRelation
    
    Private relationFK_CHEQUES_Bancos As Global.System.Data.DataRelation
    
    Private relationFK_Productos_TiposProductos As Global.System.Data.DataRelation
    
    Private relationFK_Productos_Imagenes_Productos As Global.System.Data.DataRelation
    
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overloads ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As MbDataSet = CType(MyBase.Clone, MbDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables(New ClientesDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New ClientesDataTable(ds.Tables(New ClientesDataTable().TableName)))
            End If
            If (Not (ds.Tables(New CamposPersonalizadosDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New CamposPersonalizadosDataTable(ds.Tables(New CamposPersonalizadosDataTable().TableName)))
            End If
            If (Not (ds.Tables(New TiposMovimientoDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New TiposMovimientoDataTable(ds.Tables(New TiposMovimientoDataTable().TableName)))
            End If
            If (Not (ds.Tables(New DocumentosDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New DocumentosDataTable(ds.Tables(New DocumentosDataTable().TableName)))
            End If
            If (Not (ds.Tables(New InfoAdicionalDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New InfoAdicionalDataTable(ds.Tables(New InfoAdicionalDataTable().TableName)))
            End If
            If (Not (ds.Tables(New ProductosDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New ProductosDataTable(ds.Tables(New ProductosDataTable().TableName)))
            End If
            If (Not (ds.Tables(New ProveedoresDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New ProveedoresDataTable(ds.Tables(New ProveedoresDataTable().TableName)))
            End If
            If (Not (ds.Tables(New SucursalesDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New SucursalesDataTable(ds.Tables(New SucursalesDataTable().TableName)))
            End If
            If (Not (ds.Tables(New AreasDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New AreasDataTable(ds.Tables(New AreasDataTable().TableName)))
            End If
            If (Not (ds.Tables(New AlmacenesDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New AlmacenesDataTable(ds.Tables(New AlmacenesDataTable().TableName)))
            End If
            If (Not (ds.Tables(New ValoresPersonalizadosDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New ValoresPersonalizadosDataTable(ds.Tables(New ValoresPersonalizadosDataTable().TableName)))
            End If
            If (Not (ds.Tables(New DocumentosDetalleDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New DocumentosDetalleDataTable(ds.Tables(New DocumentosDetalleDataTable().TableName)))
            End If
            If (Not (ds.Tables(New ObrasDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New ObrasDataTable(ds.Tables(New ObrasDataTable().TableName)))
            End If
            If (Not (ds.Tables(New Catalogos1DataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New Catalogos1DataTable(ds.Tables(New Catalogos1DataTable().TableName)))
            End If
            If (Not (ds.Tables(New Catalogos2DataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New Catalogos2DataTable(ds.Tables(New Catalogos2DataTable().TableName)))
            End If
            If (Not (ds.Tables(New DocumentosRelacionadosDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New DocumentosRelacionadosDataTable(ds.Tables(New DocumentosRelacionadosDataTable().TableName)))
            End If
            If (Not (ds.Tables(New CHEQUESDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New CHEQUESDataTable(ds.Tables(New CHEQUESDataTable().TableName)))
            End If
            If (Not (ds.Tables(New ListadoPagosDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New ListadoPagosDataTable(ds.Tables(New ListadoPagosDataTable().TableName)))
            End If
            If (Not (ds.Tables(New TiposProductosDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New TiposProductosDataTable(ds.Tables(New TiposProductosDataTable().TableName)))
            End If
            If (Not (ds.Tables(New _SystemMenuDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New _SystemMenuDataTable(ds.Tables(New _SystemMenuDataTable().TableName)))
            End If
            If (Not (ds.Tables(New Productos_ImagenesDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New Productos_ImagenesDataTable(ds.Tables(New Productos_ImagenesDataTable().TableName)))
            End If
            If (Not (ds.Tables(New Productos_PromocionesGlobalesDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New Productos_PromocionesGlobalesDataTable(ds.Tables(New Productos_PromocionesGlobalesDataTable().TableName)))
            End If
            If (Not (ds.Tables(New DetalleCompras_RecepcionFacturaDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New DetalleCompras_RecepcionFacturaDataTable(ds.Tables(New DetalleCompras_RecepcionFacturaDataTable().TableName)))
            End If
            If (Not (ds.Tables(New Documentos_IncidenciasDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New Documentos_IncidenciasDataTable(ds.Tables(New Documentos_IncidenciasDataTable().TableName)))
            End If
            If (Not (ds.Tables(New CONFIGURACIONESDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New CONFIGURACIONESDataTable(ds.Tables(New CONFIGURACIONESDataTable().TableName)))
            End If
            If (Not (ds.Tables(New DetalleComprasDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New DetalleComprasDataTable(ds.Tables(New DetalleComprasDataTable().TableName)))
            End If
            If (Not (ds.Tables(New BancosDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New BancosDataTable(ds.Tables(New BancosDataTable().TableName)))
            End If
            If (Not (ds.Tables(New GruposDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New GruposDataTable(ds.Tables(New GruposDataTable().TableName)))
            End If
            If (Not (ds.Tables(New CategoriasDataTable().TableName)) Is Nothing) Then
                MyBase.Tables.Add(New CategoriasDataTable(ds.Tables(New CategoriasDataTable().TableName)))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.CaseSensitive = ds.CaseSensitive
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableClientes = CType(MyBase.Tables(New ClientesDataTable().TableName), ClientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClientes) Is Nothing) Then
                Me.tableClientes.InitVars
            End If
        End If
        Me.tableCamposPersonalizados = CType(MyBase.Tables(New CamposPersonalizadosDataTable().TableName), CamposPersonalizadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCamposPersonalizados) Is Nothing) Then
                Me.tableCamposPersonalizados.InitVars
            End If
        End If
        Me.tableTiposMovimiento = CType(MyBase.Tables(New TiposMovimientoDataTable().TableName), TiposMovimientoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTiposMovimiento) Is Nothing) Then
                Me.tableTiposMovimiento.InitVars
            End If
        End If
        Me.tableDocumentos = CType(MyBase.Tables(New DocumentosDataTable().TableName), DocumentosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentos) Is Nothing) Then
                Me.tableDocumentos.InitVars
            End If
        End If
        Me.tableInfoAdicional = CType(MyBase.Tables(New InfoAdicionalDataTable().TableName), InfoAdicionalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInfoAdicional) Is Nothing) Then
                Me.tableInfoAdicional.InitVars
            End If
        End If
        Me.tableProductos = CType(MyBase.Tables(New ProductosDataTable().TableName), ProductosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductos) Is Nothing) Then
                Me.tableProductos.InitVars
            End If
        End If
        Me.tableProveedores = CType(MyBase.Tables(New ProveedoresDataTable().TableName), ProveedoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProveedores) Is Nothing) Then
                Me.tableProveedores.InitVars
            End If
        End If
        Me.tableSucursales = CType(MyBase.Tables(New SucursalesDataTable().TableName), SucursalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSucursales) Is Nothing) Then
                Me.tableSucursales.InitVars
            End If
        End If
        Me.tableAreas = CType(MyBase.Tables(New AreasDataTable().TableName), AreasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAreas) Is Nothing) Then
                Me.tableAreas.InitVars
            End If
        End If
        Me.tableAlmacenes = CType(MyBase.Tables(New AlmacenesDataTable().TableName), AlmacenesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlmacenes) Is Nothing) Then
                Me.tableAlmacenes.InitVars
            End If
        End If
        Me.tableValoresPersonalizados = CType(MyBase.Tables(New ValoresPersonalizadosDataTable().TableName), ValoresPersonalizadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableValoresPersonalizados) Is Nothing) Then
                Me.tableValoresPersonalizados.InitVars
            End If
        End If
        Me.tableDocumentosDetalle = CType(MyBase.Tables(New DocumentosDetalleDataTable().TableName), DocumentosDetalleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentosDetalle) Is Nothing) Then
                Me.tableDocumentosDetalle.InitVars
            End If
        End If
        Me.tableObras = CType(MyBase.Tables(New ObrasDataTable().TableName), ObrasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableObras) Is Nothing) Then
                Me.tableObras.InitVars
            End If
        End If
        Me.tableCatalogos1 = CType(MyBase.Tables(New Catalogos1DataTable().TableName), Catalogos1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCatalogos1) Is Nothing) Then
                Me.tableCatalogos1.InitVars
            End If
        End If
        Me.tableCatalogos2 = CType(MyBase.Tables(New Catalogos2DataTable().TableName), Catalogos2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCatalogos2) Is Nothing) Then
                Me.tableCatalogos2.InitVars
            End If
        End If
        Me.tableDocumentosRelacionados = CType(MyBase.Tables(New DocumentosRelacionadosDataTable().TableName), DocumentosRelacionadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentosRelacionados) Is Nothing) Then
                Me.tableDocumentosRelacionados.InitVars
            End If
        End If
        Me.tableCHEQUES = CType(MyBase.Tables(New CHEQUESDataTable().TableName), CHEQUESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCHEQUES) Is Nothing) Then
                Me.tableCHEQUES.InitVars
            End If
        End If
        Me.tableListadoPagos = CType(MyBase.Tables(New ListadoPagosDataTable().TableName), ListadoPagosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListadoPagos) Is Nothing) Then
                Me.tableListadoPagos.InitVars
            End If
        End If
        Me.tableTiposProductos = CType(MyBase.Tables(New TiposProductosDataTable().TableName), TiposProductosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTiposProductos) Is Nothing) Then
                Me.tableTiposProductos.InitVars
            End If
        End If
        Me.table_SystemMenu = CType(MyBase.Tables(New _SystemMenuDataTable().TableName), _SystemMenuDataTable)
        If (initTable = true) Then
            If (Not (Me.table_SystemMenu) Is Nothing) Then
                Me.table_SystemMenu.InitVars
            End If
        End If
        Me.tableProductos_Imagenes = CType(MyBase.Tables(New Productos_ImagenesDataTable().TableName), Productos_ImagenesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductos_Imagenes) Is Nothing) Then
                Me.tableProductos_Imagenes.InitVars
            End If
        End If
        Me.tableProductos_PromocionesGlobales = CType(MyBase.Tables(New Productos_PromocionesGlobalesDataTable().TableName), Productos_PromocionesGlobalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductos_PromocionesGlobales) Is Nothing) Then
                Me.tableProductos_PromocionesGlobales.InitVars
            End If
        End If
        Me.tableDetalleCompras_RecepcionFactura = CType(MyBase.Tables(New DetalleCompras_RecepcionFacturaDataTable().TableName), DetalleCompras_RecepcionFacturaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetalleCompras_RecepcionFactura) Is Nothing) Then
                Me.tableDetalleCompras_RecepcionFactura.InitVars
            End If
        End If
        Me.tableDocumentos_Incidencias = CType(MyBase.Tables(New Documentos_IncidenciasDataTable().TableName), Documentos_IncidenciasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentos_Incidencias) Is Nothing) Then
                Me.tableDocumentos_Incidencias.InitVars
            End If
        End If
        Me.tableCONFIGURACIONES = CType(MyBase.Tables(New CONFIGURACIONESDataTable().TableName), CONFIGURACIONESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONFIGURACIONES) Is Nothing) Then
                Me.tableCONFIGURACIONES.InitVars
            End If
        End If
        Me.tableDetalleCompras = CType(MyBase.Tables(New DetalleComprasDataTable().TableName), DetalleComprasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetalleCompras) Is Nothing) Then
                Me.tableDetalleCompras.InitVars
            End If
        End If
        Me.tableBancos = CType(MyBase.Tables(New BancosDataTable().TableName), BancosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBancos) Is Nothing) Then
                Me.tableBancos.InitVars
            End If
        End If
        Me.tableGrupos = CType(MyBase.Tables(New GruposDataTable().TableName), GruposDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGrupos) Is Nothing) Then
                Me.tableGrupos.InitVars
            End If
        End If
        Me.tableCategorias = CType(MyBase.Tables(New CategoriasDataTable().TableName), CategoriasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCategorias) Is Nothing) Then
                Me.tableCategorias.InitVars
            End If
        End If
        Me.relationFK_DetalleCompras_Documentos = Me.Relations("FK_DetalleCompras_Documentos")
        Me.relationFK_DetalleCompras_Productos = Me.Relations("FK_DetalleCompras_Productos")
        Me.relationFK_Documentos_Proveedores = Me.Relations("FK_Documentos_Proveedores")
        Me.relationFK_Documentos_Sucursales = Me.Relations("FK_Documentos_Sucursales")
        Me.relationFK_Documentos_TiposMovimiento = Me.Relations("FK_Documentos_TiposMovimiento")
        Me.relationFK_InfoAdicional_CamposPersonalizados = Me.Relations("FK_InfoAdicional_CamposPersonalizados")
        Me.relationFK_InfoAdicional_Documentos = Me.Relations("FK_InfoAdicional_Documentos")
        Me.relationFK_Documentos_Clientes = Me.Relations("FK_Documentos_Clientes")
        Me.relationFK_Documentos_Almacenes = Me.Relations("FK_Documentos_Almacenes")
        Me.relationFK_Documentos_Areas = Me.Relations("FK_Documentos_Areas")
        Me.relationFK_ValoresPersonalizados_CamposPersonalizados = Me.Relations("FK_ValoresPersonalizados_CamposPersonalizados")
        Me.relationFK_DocumentosDetalle_Documentos = Me.Relations("FK_DocumentosDetalle_Documentos")
        Me.relationFK_Documentos_Obras = Me.Relations("FK_Documentos_Obras")
        Me.relationFK_Documentos_Catalogos1 = Me.Relations("FK_Documentos_Catalogos1")
        Me.relationFK_Documentos_Catalogos2 = Me.Relations("FK_Documentos_Catalogos2")
        Me.relationFK_DocumentosRelacionados_Documentos = Me.Relations("FK_DocumentosRelacionados_Documentos")
        Me.relationFK_CHEQUES_TiposMovimiento = Me.Relations("FK_CHEQUES_TiposMovimiento")
        Me.relationFK_CHEQUES_Bancos = Me.Relations("FK_CHEQUES_Bancos")
        Me.relationFK_Productos_TiposProductos = Me.Relations("FK_Productos_TiposProductos")
        Me.relationFK_Productos_Imagenes_Productos = Me.Relations("FK_Productos_Imagenes_Productos")
    End Sub
    
End Class
End Namespace
