Option Strict Off
Option Explicit On

Imports Singletons

Namespace ElraDor
Partial Public Class Reportes
    Inherits Global.System.Data.DataSet
    
    Private tableExistenciasProductos As ExistenciasProductosDataTable
    
    Private tableDocumentosAdeudados As DocumentosAdeudadosDataTable
    
    Private tableDocumentosRelacionantes As DocumentosRelacionantesDataTable
    
    Private tableResumenGlobalVentas As ResumenGlobalVentasDataTable
    
    Private table_CFDIAlmacenados As _CFDIAlmacenadosDataTable
    
    Private tableXMLServidor As XMLServidorDataTable
    
    Private tableProductos_PromocionesGlobales As Productos_PromocionesGlobalesDataTable
    
    Private tableVentas_CorteCaja As Ventas_CorteCajaDataTable
    
    Private tableProductos_MinimosStock As Productos_MinimosStockDataTable
    
    Private tableProductos_Clientes_Precios As Productos_Clientes_PreciosDataTable
    
    Private tableTiposCambios As TiposCambiosDataTable
    
    Private tableProductos_PromocionesGlobales_Detalle As Productos_PromocionesGlobales_DetalleDataTable
    
    Private tableComisiones As ComisionesDataTable
    
    Private tableComisiones_Detalle As Comisiones_DetalleDataTable
    
    Private tableNotasCreditoAplicar As NotasCreditoAplicarDataTable
    
    Private tableMensajesChat As MensajesChatDataTable
    
    Private tableUsuariosChat As UsuariosChatDataTable
    
    Private tableProductosTallas As ProductosTallasDataTable
    
    Private tableProductosTallas_Bindings As ProductosTallas_BindingsDataTable
    
    Private tableReclasificacionInventarioTbl As ReclasificacionInventarioTblDataTable
    
    Private tableCosteoPromedio As CosteoPromedioDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (CInt(Me.DetermineSchemaSerializationMode(reader)) = PrimaryResource.GetConstant(1173676)) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            Dim readMode As Global.System.Data.XmlReadMode = ds.ReadXml(reader)
            If (Not (ds.Tables(SecondaryResource.GetString2(2956435))) Is Nothing) Then
                MyBase.Tables.Add(New ExistenciasProductosDataTable(ds.Tables(SecondaryResource.GetString2(2956435))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(228194))) Is Nothing) Then
                MyBase.Tables.Add(New DocumentosAdeudadosDataTable(ds.Tables(SecondaryResource.GetString2(228194))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(2956476))) Is Nothing) Then
                MyBase.Tables.Add(New DocumentosRelacionantesDataTable(ds.Tables(SecondaryResource.GetString2(2956476))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(2956523))) Is Nothing) Then
                MyBase.Tables.Add(New ResumenGlobalVentasDataTable(ds.Tables(SecondaryResource.GetString2(2956523))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(2956562))) Is Nothing) Then
                MyBase.Tables.Add(New _CFDIAlmacenadosDataTable(ds.Tables(SecondaryResource.GetString2(2956562))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(1597512))) Is Nothing) Then
                MyBase.Tables.Add(New XMLServidorDataTable(ds.Tables(SecondaryResource.GetString2(1597512))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(745607))) Is Nothing) Then
                MyBase.Tables.Add(New Productos_PromocionesGlobalesDataTable(ds.Tables(SecondaryResource.GetString2(745607))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(2956595))) Is Nothing) Then
                MyBase.Tables.Add(New Ventas_CorteCajaDataTable(ds.Tables(SecondaryResource.GetString2(2956595))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(593273))) Is Nothing) Then
                MyBase.Tables.Add(New Productos_MinimosStockDataTable(ds.Tables(SecondaryResource.GetString2(593273))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(594272))) Is Nothing) Then
                MyBase.Tables.Add(New Productos_Clientes_PreciosDataTable(ds.Tables(SecondaryResource.GetString2(594272))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(2359706))) Is Nothing) Then
                MyBase.Tables.Add(New TiposCambiosDataTable(ds.Tables(SecondaryResource.GetString2(2359706))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(2837181))) Is Nothing) Then
                MyBase.Tables.Add(New Productos_PromocionesGlobales_DetalleDataTable(ds.Tables(SecondaryResource.GetString2(2837181))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(720673))) Is Nothing) Then
                MyBase.Tables.Add(New ComisionesDataTable(ds.Tables(SecondaryResource.GetString2(720673))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(721107))) Is Nothing) Then
                MyBase.Tables.Add(New Comisiones_DetalleDataTable(ds.Tables(SecondaryResource.GetString2(721107))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(1512768))) Is Nothing) Then
                MyBase.Tables.Add(New NotasCreditoAplicarDataTable(ds.Tables(SecondaryResource.GetString2(1512768))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(2956628))) Is Nothing) Then
                MyBase.Tables.Add(New MensajesChatDataTable(ds.Tables(SecondaryResource.GetString2(2956628))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(2956653))) Is Nothing) Then
                MyBase.Tables.Add(New UsuariosChatDataTable(ds.Tables(SecondaryResource.GetString2(2956653))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(602607))) Is Nothing) Then
                MyBase.Tables.Add(New ProductosTallasDataTable(ds.Tables(SecondaryResource.GetString2(602607))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(603183))) Is Nothing) Then
                MyBase.Tables.Add(New ProductosTallas_BindingsDataTable(ds.Tables(SecondaryResource.GetString2(603183))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(2885146))) Is Nothing) Then
                MyBase.Tables.Add(New ReclasificacionInventarioTblDataTable(ds.Tables(SecondaryResource.GetString2(2885146))))
            End If
            If (Not (ds.Tables(SecondaryResource.GetString2(229965))) Is Nothing) Then
                MyBase.Tables.Add(New CosteoPromedioDataTable(ds.Tables(SecondaryResource.GetString2(229965))))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, PrimaryResource.GetConstant(1173680) <> 0, CType(PrimaryResource.GetConstant(1173684), Global.System.Data.MissingSchemaAction))
            Me.InitVars()
        Else
            Dim readMode As Global.System.Data.XmlReadMode = Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = PrimaryResource.GetConstant(1173688)
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Sub InitVars()
        Me.InitVars(True)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Sub InitVars(ByVal initTable As Boolean)
        Me.tableExistenciasProductos = CType(MyBase.Tables(SecondaryResource.GetString2(2956435)), ExistenciasProductosDataTable)
        If (initTable = True) Then
            If (Not (Me.tableExistenciasProductos) Is Nothing) Then
                Me.tableExistenciasProductos.InitVars()
            End If
        End If
        Me.tableDocumentosAdeudados = CType(MyBase.Tables(SecondaryResource.GetString2(228194)), DocumentosAdeudadosDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableDocumentosAdeudados) Is Nothing)) Then
            Me.tableDocumentosAdeudados.InitVars()
        End If
        Me.tableDocumentosRelacionantes = CType(MyBase.Tables(SecondaryResource.GetString2(2956476)), DocumentosRelacionantesDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableDocumentosRelacionantes) Is Nothing)) Then
            Me.tableDocumentosRelacionantes.InitVars()
        End If
        Me.tableResumenGlobalVentas = CType(MyBase.Tables(SecondaryResource.GetString2(2956523)), ResumenGlobalVentasDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableResumenGlobalVentas) Is Nothing)) Then
            Me.tableResumenGlobalVentas.InitVars()
        End If
        Me.table_CFDIAlmacenados = CType(MyBase.Tables(SecondaryResource.GetString2(2956562)), _CFDIAlmacenadosDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.table_CFDIAlmacenados) Is Nothing)) Then
            Me.table_CFDIAlmacenados.InitVars()
        End If
        Me.tableXMLServidor = CType(MyBase.Tables(SecondaryResource.GetString2(1597512)), XMLServidorDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableXMLServidor) Is Nothing)) Then
            Me.tableXMLServidor.InitVars()
        End If
        Me.tableProductos_PromocionesGlobales = CType(MyBase.Tables(SecondaryResource.GetString2(745607)), Productos_PromocionesGlobalesDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableProductos_PromocionesGlobales) Is Nothing)) Then
            Me.tableProductos_PromocionesGlobales.InitVars()
        End If
        Me.tableVentas_CorteCaja = CType(MyBase.Tables(SecondaryResource.GetString2(2956595)), Ventas_CorteCajaDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableVentas_CorteCaja) Is Nothing)) Then
            Me.tableVentas_CorteCaja.InitVars()
        End If
        Me.tableProductos_MinimosStock = CType(MyBase.Tables(SecondaryResource.GetString2(593273)), Productos_MinimosStockDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableProductos_MinimosStock) Is Nothing)) Then
            Me.tableProductos_MinimosStock.InitVars()
        End If
        Me.tableProductos_Clientes_Precios = CType(MyBase.Tables(SecondaryResource.GetString2(594272)), Productos_Clientes_PreciosDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableProductos_Clientes_Precios) Is Nothing)) Then
            Me.tableProductos_Clientes_Precios.InitVars()
        End If
        Me.tableTiposCambios = CType(MyBase.Tables(SecondaryResource.GetString2(2359706)), TiposCambiosDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableTiposCambios) Is Nothing)) Then
            Me.tableTiposCambios.InitVars()
        End If
        Me.tableProductos_PromocionesGlobales_Detalle = CType(MyBase.Tables(SecondaryResource.GetString2(2837181)), Productos_PromocionesGlobales_DetalleDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableProductos_PromocionesGlobales_Detalle) Is Nothing)) Then
            Me.tableProductos_PromocionesGlobales_Detalle.InitVars()
        End If
        Me.tableComisiones = CType(MyBase.Tables(SecondaryResource.GetString2(720673)), ComisionesDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableComisiones) Is Nothing)) Then
            Me.tableComisiones.InitVars()
        End If
        Me.tableComisiones_Detalle = CType(MyBase.Tables(SecondaryResource.GetString2(721107)), Comisiones_DetalleDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableComisiones_Detalle) Is Nothing)) Then
            Me.tableComisiones_Detalle.InitVars()
        End If
        Me.tableNotasCreditoAplicar = CType(MyBase.Tables(SecondaryResource.GetString2(1512768)), NotasCreditoAplicarDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableNotasCreditoAplicar) Is Nothing)) Then
            Me.tableNotasCreditoAplicar.InitVars()
        End If
        Me.tableMensajesChat = CType(MyBase.Tables(SecondaryResource.GetString2(2956628)), MensajesChatDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableMensajesChat) Is Nothing)) Then
            Me.tableMensajesChat.InitVars()
        End If
        Me.tableUsuariosChat = CType(MyBase.Tables(SecondaryResource.GetString2(2956653)), UsuariosChatDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableUsuariosChat) Is Nothing)) Then
            Me.tableUsuariosChat.InitVars()
        End If
        Me.tableProductosTallas = CType(MyBase.Tables(SecondaryResource.GetString2(602607)), ProductosTallasDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableProductosTallas) Is Nothing)) Then
            Me.tableProductosTallas.InitVars()
        End If
        Me.tableProductosTallas_Bindings = CType(MyBase.Tables(SecondaryResource.GetString2(603183)), ProductosTallas_BindingsDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableProductosTallas_Bindings) Is Nothing)) Then
            Me.tableProductosTallas_Bindings.InitVars()
        End If
        Me.tableReclasificacionInventarioTbl = CType(MyBase.Tables(SecondaryResource.GetString2(2885146)), ReclasificacionInventarioTblDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableReclasificacionInventarioTbl) Is Nothing)) Then
            Me.tableReclasificacionInventarioTbl.InitVars()
        End If
        Me.tableCosteoPromedio = CType(MyBase.Tables(SecondaryResource.GetString2(229965)), CosteoPromedioDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableCosteoPromedio) Is Nothing)) Then
            Me.tableCosteoPromedio.InitVars()
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = SecondaryResource.GetString2(44316)
        Me.Prefix = ""
        Me.Namespace = SecondaryResource.GetString2(2956678)
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableExistenciasProductos = New ExistenciasProductosDataTable()
        MyBase.Tables.Add(Me.tableExistenciasProductos)
        Me.tableDocumentosAdeudados = New DocumentosAdeudadosDataTable()
        MyBase.Tables.Add(Me.tableDocumentosAdeudados)
        Me.tableDocumentosRelacionantes = New DocumentosRelacionantesDataTable()
        MyBase.Tables.Add(Me.tableDocumentosRelacionantes)
        Me.tableResumenGlobalVentas = New ResumenGlobalVentasDataTable()
        MyBase.Tables.Add(Me.tableResumenGlobalVentas)
        Me.table_CFDIAlmacenados = New _CFDIAlmacenadosDataTable()
        MyBase.Tables.Add(Me.table_CFDIAlmacenados)
        Me.tableXMLServidor = New XMLServidorDataTable()
        MyBase.Tables.Add(Me.tableXMLServidor)
        Me.tableProductos_PromocionesGlobales = New Productos_PromocionesGlobalesDataTable()
        MyBase.Tables.Add(Me.tableProductos_PromocionesGlobales)
        Me.tableVentas_CorteCaja = New Ventas_CorteCajaDataTable()
        MyBase.Tables.Add(Me.tableVentas_CorteCaja)
        Me.tableProductos_MinimosStock = New Productos_MinimosStockDataTable()
        MyBase.Tables.Add(Me.tableProductos_MinimosStock)
        Me.tableProductos_Clientes_Precios = New Productos_Clientes_PreciosDataTable()
        MyBase.Tables.Add(Me.tableProductos_Clientes_Precios)
        Me.tableTiposCambios = New TiposCambiosDataTable()
        MyBase.Tables.Add(Me.tableTiposCambios)
        Me.tableProductos_PromocionesGlobales_Detalle = New Productos_PromocionesGlobales_DetalleDataTable()
        MyBase.Tables.Add(Me.tableProductos_PromocionesGlobales_Detalle)
        Me.tableComisiones = New ComisionesDataTable()
        MyBase.Tables.Add(Me.tableComisiones)
        Me.tableComisiones_Detalle = New Comisiones_DetalleDataTable()
        MyBase.Tables.Add(Me.tableComisiones_Detalle)
        Me.tableNotasCreditoAplicar = New NotasCreditoAplicarDataTable()
        MyBase.Tables.Add(Me.tableNotasCreditoAplicar)
        Me.tableMensajesChat = New MensajesChatDataTable()
        MyBase.Tables.Add(Me.tableMensajesChat)
        Me.tableUsuariosChat = New UsuariosChatDataTable()
        MyBase.Tables.Add(Me.tableUsuariosChat)
        Me.tableProductosTallas = New ProductosTallasDataTable()
        MyBase.Tables.Add(Me.tableProductosTallas)
        Me.tableProductosTallas_Bindings = New ProductosTallas_BindingsDataTable()
        MyBase.Tables.Add(Me.tableProductosTallas_Bindings)
        Me.tableReclasificacionInventarioTbl = New ReclasificacionInventarioTblDataTable()
        MyBase.Tables.Add(Me.tableReclasificacionInventarioTbl)
        Me.tableCosteoPromedio = New CosteoPromedioDataTable()
        MyBase.Tables.Add(Me.tableCosteoPromedio)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeExistenciasProductos() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDocumentosAdeudados() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDocumentosRelacionantes() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeResumenGlobalVentas() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCFDIAlmacenados() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeXMLServidor() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeProductosPromocionesGlobales() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeVentasCorteCaja() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeProductosMinimosStock() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeProductosClientesPrecios() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTiposCambios() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeProductosPromocionesGlobalesDetalle() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeComisiones() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeComisionesDetalle() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeNotasCreditoAplicar() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeMensajesChat() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeUsuariosChat() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeProductosTallas() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeProductosTallasBindings() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeReclasificacionInventarioTbl() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCosteoPromedio() As Boolean
        Return PrimaryResource.GetConstant(1173784) <> 0
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub OnTablesCollectionChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As Reportes = New Reportes()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ExistenciasProductosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ExistenciasProductosRow)
        
        Private columnNombreSucursal As Global.System.Data.DataColumn
        
        Private columnTIPOMP As Global.System.Data.DataColumn
        
        Private columnNombreProducto As Global.System.Data.DataColumn
        
        Private columnSaldoInicial As Global.System.Data.DataColumn
        
        Private columnENTRADAS As Global.System.Data.DataColumn
        
        Private columnSALIDAS As Global.System.Data.DataColumn
        
        Private columnTOTAL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = SecondaryResource.GetString2(2956435)
            Me.BeginInit
            Me.InitClass()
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
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NombreSucursalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreSucursal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TIPOMPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPOMP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NombreProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreProducto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SaldoInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldoInicial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ENTRADASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnENTRADAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SALIDASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALIDAS
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ExistenciasProductosRowChanging As ExistenciasProductosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ExistenciasProductosRowChanged As ExistenciasProductosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ExistenciasProductosRowDeleting As ExistenciasProductosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ExistenciasProductosRowDeleted As ExistenciasProductosRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
