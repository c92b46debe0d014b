Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class TELLAZA
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            Dim schema As Global.System.Data.XmlReadMode = ds.ReadXml(reader)
            If (Not (ds.Tables("CHEQUES")) Is Nothing) Then
                Me.Tables.Add(New CHEQUESDataTable(ds.Tables("CHEQUES")))
            End If
            If (Not (ds.Tables("Bancos")) Is Nothing) Then
                Me.Tables.Add(New BancosDataTable(ds.Tables("Bancos")))
            End If
            If (Not (ds.Tables("TiposMovimiento")) Is Nothing) Then
                Me.Tables.Add(New TiposMovimientoDataTable(ds.Tables("TiposMovimiento")))
            End If
            If (Not (ds.Tables("Sucursales")) Is Nothing) Then
                Me.Tables.Add(New SucursalesDataTable(ds.Tables("Sucursales")))
            End If
            If (Not (ds.Tables("DIARIO")) Is Nothing) Then
                Me.Tables.Add(New DIARIODataTable(ds.Tables("DIARIO")))
            End If
            If (Not (ds.Tables("Relaciones")) Is Nothing) Then
                Me.Tables.Add(New RelacionesDataTable(ds.Tables("Relaciones")))
            End If
            If (Not (ds.Tables("Proveedores")) Is Nothing) Then
                Me.Tables.Add(New ProveedoresDataTable(ds.Tables("Proveedores")))
            End If
            If (Not (ds.Tables("CUENTAS2")) Is Nothing) Then
                Me.Tables.Add(New CUENTAS2DataTable(ds.Tables("CUENTAS2")))
            End If
            If (Not (ds.Tables("InfoAdicional_Cheques")) Is Nothing) Then
                Me.Tables.Add(New InfoAdicional_ChequesDataTable(ds.Tables("InfoAdicional_Cheques")))
            End If
            If (Not (ds.Tables("CamposPersonalizados")) Is Nothing) Then
                Me.Tables.Add(New CamposPersonalizadosDataTable(ds.Tables("CamposPersonalizados")))
            End If
            If (Not (ds.Tables("Catalogos1")) Is Nothing) Then
                Me.Tables.Add(New Catalogos1DataTable(ds.Tables("Catalogos1")))
            End If
            If (Not (ds.Tables("ValoresPersonalizados")) Is Nothing) Then
                Me.Tables.Add(New ValoresPersonalizadosDataTable(ds.Tables("ValoresPersonalizados")))
            End If
            If (Not (ds.Tables("_SystemMenu")) Is Nothing) Then
                Me.Tables.Add(New _SystemMenuDataTable(ds.Tables("_SystemMenu")))
            End If
            If (Not (ds.Tables("Clientes")) Is Nothing) Then
                Me.Tables.Add(New ClientesDataTable(ds.Tables("Clientes")))
            End If
            If (Not (ds.Tables("CUENTAS1")) Is Nothing) Then
                Me.Tables.Add(New CUENTAS1DataTable(ds.Tables("CUENTAS1")))
            End If
            If (Not (ds.Tables("CHEQUES_Relacionados")) Is Nothing) Then
                Me.Tables.Add(New CHEQUES_RelacionadosDataTable(ds.Tables("CHEQUES_Relacionados")))
            End If
            If (Not (ds.Tables("CHEQUES_Conciliacion")) Is Nothing) Then
                Me.Tables.Add(New CHEQUES_ConciliacionDataTable(ds.Tables("CHEQUES_Conciliacion")))
            End If
            If (Not (ds.Tables("CHEQUES_Conciliados")) Is Nothing) Then
                Me.Tables.Add(New CHEQUES_ConciliadosDataTable(ds.Tables("CHEQUES_Conciliados")))
            End If
            If (Not (ds.Tables("DepositosRelacionados")) Is Nothing) Then
                Me.Tables.Add(New DepositosRelacionadosDataTable(ds.Tables("DepositosRelacionados")))
            End If
            If (Not (ds.Tables("CHEQUES_Retiros_Recolecciones")) Is Nothing) Then
                Me.Tables.Add(New CHEQUES_Retiros_RecoleccionesDataTable(ds.Tables("CHEQUES_Retiros_Recolecciones")))
            End If
            If (Not (ds.Tables("CobrosADepositar")) Is Nothing) Then
                Me.Tables.Add(New CobrosADepositarDataTable(ds.Tables("CobrosADepositar")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Dim schema As Global.System.Data.XmlReadMode = Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars() 
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean) 
        Me.tableCHEQUES = CType(MyBase.Tables("CHEQUES"),CHEQUESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCHEQUES) Is Nothing) Then
                Me.tableCHEQUES.InitVars
            End If
        End If
        Me.tableBancos = CType(MyBase.Tables("Bancos"),BancosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBancos) Is Nothing) Then
                Me.tableBancos.InitVars
            End If
        End If
        Me.tableTiposMovimiento = CType(MyBase.Tables("TiposMovimiento"),TiposMovimientoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTiposMovimiento) Is Nothing) Then
                Me.tableTiposMovimiento.InitVars
            End If
        End If
        Me.tableSucursales = CType(MyBase.Tables("Sucursales"),SucursalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSucursales) Is Nothing) Then
                Me.tableSucursales.InitVars
            End If
        End If
        Me.tableDIARIO = CType(MyBase.Tables("DIARIO"),DIARIODataTable)
        If (initTable = true) Then
            If (Not (Me.tableDIARIO) Is Nothing) Then
                Me.tableDIARIO.InitVars
            End If
        End If
        Me.tableRelaciones = CType(MyBase.Tables("Relaciones"),RelacionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRelaciones) Is Nothing) Then
                Me.tableRelaciones.InitVars
            End If
        End If
        Me.tableProveedores = CType(MyBase.Tables("Proveedores"),ProveedoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProveedores) Is Nothing) Then
                Me.tableProveedores.InitVars
            End If
        End If
        Me.tableCUENTAS2 = CType(MyBase.Tables("CUENTAS2"),CUENTAS2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCUENTAS2) Is Nothing) Then
                Me.tableCUENTAS2.InitVars
            End If
        End If
        Me.tableInfoAdicional_Cheques = CType(MyBase.Tables("InfoAdicional_Cheques"),InfoAdicional_ChequesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInfoAdicional_Cheques) Is Nothing) Then
                Me.tableInfoAdicional_Cheques.InitVars
            End If
        End If
        Me.tableCamposPersonalizados = CType(MyBase.Tables("CamposPersonalizados"),CamposPersonalizadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCamposPersonalizados) Is Nothing) Then
                Me.tableCamposPersonalizados.InitVars
            End If
        End If
        Me.tableCatalogos1 = CType(MyBase.Tables("Catalogos1"),Catalogos1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCatalogos1) Is Nothing) Then
                Me.tableCatalogos1.InitVars
            End If
        End If
        Me.tableValoresPersonalizados = CType(MyBase.Tables("ValoresPersonalizados"),ValoresPersonalizadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableValoresPersonalizados) Is Nothing) Then
                Me.tableValoresPersonalizados.InitVars
            End If
        End If
        Me.table_SystemMenu = CType(MyBase.Tables("_SystemMenu"),_SystemMenuDataTable)
        If (initTable = true) Then
            If (Not (Me.table_SystemMenu) Is Nothing) Then
                Me.table_SystemMenu.InitVars
            End If
        End If
        Me.tableClientes = CType(MyBase.Tables("Clientes"),ClientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClientes) Is Nothing) Then
                Me.tableClientes.InitVars
            End If
        End If
        Me.tableCUENTAS1 = CType(MyBase.Tables("CUENTAS1"),CUENTAS1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCUENTAS1) Is Nothing) Then
                Me.tableCUENTAS1.InitVars
            End If
        End If
        Me.tableCHEQUES_Relacionados = CType(MyBase.Tables("CHEQUES_Relacionados"),CHEQUES_RelacionadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCHEQUES_Relacionados) Is Nothing) Then
                Me.tableCHEQUES_Relacionados.InitVars
            End If
        End If
        Me.tableCHEQUES_Conciliacion = CType(MyBase.Tables("CHEQUES_Conciliacion"),CHEQUES_ConciliacionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCHEQUES_Conciliacion) Is Nothing) Then
                Me.tableCHEQUES_Conciliacion.InitVars
            End If
        End If
        Me.tableCHEQUES_Conciliados = CType(MyBase.Tables("CHEQUES_Conciliados"),CHEQUES_ConciliadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCHEQUES_Conciliados) Is Nothing) Then
                Me.tableCHEQUES_Conciliados.InitVars
            End If
        End If
        Me.tableDepositosRelacionados = CType(MyBase.Tables("DepositosRelacionados"),DepositosRelacionadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDepositosRelacionados) Is Nothing) Then
                Me.tableDepositosRelacionados.InitVars
            End If
        End If
        Me.tableCHEQUES_Retiros_Recolecciones = CType(MyBase.Tables("CHEQUES_Retiros_Recolecciones"),CHEQUES_Retiros_RecoleccionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCHEQUES_Retiros_Recolecciones) Is Nothing) Then
                Me.tableCHEQUES_Retiros_Recolecciones.InitVars
            End If
        End If
        Me.tableCobrosADepositar = CType(MyBase.Tables("CobrosADepositar"),CobrosADepositarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCobrosADepositar) Is Nothing) Then
                Me.tableCobrosADepositar.InitVars
            End If
        End If
        Me.relationFK_CHEQUES_Bancos = Me.Relations("FK_CHEQUES_Bancos")
        Me.relationFK_CHEQUES_TiposMovimiento = Me.Relations("FK_CHEQUES_TiposMovimiento")
        Me.relationFK_DIARIO_CHEQUES = Me.Relations("FK_DIARIO_CHEQUES")
        Me.relationFK_Relaciones_CHEQUES = Me.Relations("FK_Relaciones_CHEQUES")
        Me.relationFK_DIARIO_CUENTAS2 = Me.Relations("FK_DIARIO_CUENTAS2")
        Me.relationFK_InfoAdicional_Cheques_CHEQUES = Me.Relations("FK_InfoAdicional_Cheques_CHEQUES")
        Me.relationFK_ValoresPersonalizados_CamposPersonalizados = Me.Relations("FK_ValoresPersonalizados_CamposPersonalizados")
        Me.relationFK_CUENTAS2_CUENTAS1 = Me.Relations("FK_CUENTAS2_CUENTAS1")
        Me.relationFK_CHEQUES_Conciliados_CHEQUES = Me.Relations("FK_CHEQUES_Conciliados_CHEQUES")
        Me.relationFK_CHEQUES_Conciliados_CHEQUES_Conciliacion = Me.Relations("FK_CHEQUES_Conciliados_CHEQUES_Conciliacion")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass() 
        Me.DataSetName = "TELLAZA"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/TELLAZA.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCHEQUES = New CHEQUESDataTable()
        MyBase.Tables.Add(Me.tableCHEQUES)
        Me.tableBancos = New BancosDataTable()
        MyBase.Tables.Add(Me.tableBancos)
        Me.tableTiposMovimiento = New TiposMovimientoDataTable()
        MyBase.Tables.Add(Me.tableTiposMovimiento)
        Me.tableSucursales = New SucursalesDataTable()
        MyBase.Tables.Add(Me.tableSucursales)
        Me.tableDIARIO = New DIARIODataTable(false)
        MyBase.Tables.Add(Me.tableDIARIO)
        Me.tableRelaciones = New RelacionesDataTable()
        MyBase.Tables.Add(Me.tableRelaciones)
        Me.tableProveedores = New ProveedoresDataTable()
        MyBase.Tables.Add(Me.tableProveedores)
        Me.tableCUENTAS2 = New CUENTAS2DataTable(false)
        MyBase.Tables.Add(Me.tableCUENTAS2)
        Me.tableInfoAdicional_Cheques = New InfoAdicional_ChequesDataTable()
        MyBase.Tables.Add(Me.tableInfoAdicional_Cheques)
        Me.tableCamposPersonalizados = New CamposPersonalizadosDataTable()
        MyBase.Tables.Add(Me.tableCamposPersonalizados)
        Me.tableCatalogos1 = New Catalogos1DataTable()
        MyBase.Tables.Add(Me.tableCatalogos1)
        Me.tableValoresPersonalizados = New ValoresPersonalizadosDataTable()
        MyBase.Tables.Add(Me.tableValoresPersonalizados)
        Me.table_SystemMenu = New _SystemMenuDataTable()
        MyBase.Tables.Add(Me.table_SystemMenu)
        Me.tableClientes = New ClientesDataTable()
        MyBase.Tables.Add(Me.tableClientes)
        Me.tableCUENTAS1 = New CUENTAS1DataTable()
        MyBase.Tables.Add(Me.tableCUENTAS1)
        Me.tableCHEQUES_Relacionados = New CHEQUES_RelacionadosDataTable()
        MyBase.Tables.Add(Me.tableCHEQUES_Relacionados)
        Me.tableCHEQUES_Conciliacion = New CHEQUES_ConciliacionDataTable()
        MyBase.Tables.Add(Me.tableCHEQUES_Conciliacion)
        Me.tableCHEQUES_Conciliados = New CHEQUES_ConciliadosDataTable()
        MyBase.Tables.Add(Me.tableCHEQUES_Conciliados)
        Me.tableDepositosRelacionados = New DepositosRelacionadosDataTable()
        MyBase.Tables.Add(Me.tableDepositosRelacionados)
        Me.tableCHEQUES_Retiros_Recolecciones = New CHEQUES_Retiros_RecoleccionesDataTable()
        MyBase.Tables.Add(Me.tableCHEQUES_Retiros_Recolecciones)
        Me.tableCobrosADepositar = New CobrosADepositarDataTable()
        MyBase.Tables.Add(Me.tableCobrosADepositar)
        Me.relationFK_CHEQUES_Bancos = New Global.System.Data.DataRelation("FK_CHEQUES_Bancos", New Global.System.Data.DataColumn() {Me.tableBancos.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableCHEQUES.CodigoBancoColumn}, false)
        Me.Relations.Add(Me.relationFK_CHEQUES_Bancos)
        Me.relationFK_CHEQUES_TiposMovimiento = New Global.System.Data.DataRelation("FK_CHEQUES_TiposMovimiento", New Global.System.Data.DataColumn() {Me.tableTiposMovimiento.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableCHEQUES.TipoColumn}, false)
        Me.Relations.Add(Me.relationFK_CHEQUES_TiposMovimiento)
        Me.relationFK_DIARIO_CHEQUES = New Global.System.Data.DataRelation("FK_DIARIO_CHEQUES", New Global.System.Data.DataColumn() {Me.tableCHEQUES.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableDIARIO.CodigoAnexoColumn}, false)
        Me.Relations.Add(Me.relationFK_DIARIO_CHEQUES)
        Me.relationFK_Relaciones_CHEQUES = New Global.System.Data.DataRelation("FK_Relaciones_CHEQUES", New Global.System.Data.DataColumn() {Me.tableCHEQUES.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableRelaciones.CodigoCHEQUEColumn}, false)
        Me.Relations.Add(Me.relationFK_Relaciones_CHEQUES)
        Me.relationFK_DIARIO_CUENTAS2 = New Global.System.Data.DataRelation("FK_DIARIO_CUENTAS2", New Global.System.Data.DataColumn() {Me.tableCUENTAS2.CUENTAColumn, Me.tableCUENTAS2.TipoTerceroColumn}, New Global.System.Data.DataColumn() {Me.tableDIARIO.CodigoCuentaColumn, Me.tableDIARIO.TipoTerceroColumn}, false)
        Me.Relations.Add(Me.relationFK_DIARIO_CUENTAS2)
        Me.relationFK_InfoAdicional_Cheques_CHEQUES = New Global.System.Data.DataRelation("FK_InfoAdicional_Cheques_CHEQUES", New Global.System.Data.DataColumn() {Me.tableCHEQUES.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableInfoAdicional_Cheques.CodigoChequeColumn}, false)
        Me.Relations.Add(Me.relationFK_InfoAdicional_Cheques_CHEQUES)
        Me.relationFK_ValoresPersonalizados_CamposPersonalizados = New Global.System.Data.DataRelation("FK_ValoresPersonalizados_CamposPersonalizados", New Global.System.Data.DataColumn() {Me.tableCamposPersonalizados.ClaveDeBusquedaColumn}, New Global.System.Data.DataColumn() {Me.tableValoresPersonalizados.ClaveDeBusquedaColumn}, false)
        Me.Relations.Add(Me.relationFK_ValoresPersonalizados_CamposPersonalizados)
        Me.relationFK_CUENTAS2_CUENTAS1 = New Global.System.Data.DataRelation("FK_CUENTAS2_CUENTAS1", New Global.System.Data.DataColumn() {Me.tableCUENTAS1.CuentaColumn}, New Global.System.Data.DataColumn() {Me.tableCUENTAS2.CUENTAColumn}, false)
        Me.Relations.Add(Me.relationFK_CUENTAS2_CUENTAS1)
        Me.relationFK_CHEQUES_Conciliados_CHEQUES = New Global.System.Data.DataRelation("FK_CHEQUES_Conciliados_CHEQUES", New Global.System.Data.DataColumn() {Me.tableCHEQUES.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableCHEQUES_Conciliados.CodigoChequeColumn}, false)
        Me.Relations.Add(Me.relationFK_CHEQUES_Conciliados_CHEQUES)
        Me.relationFK_CHEQUES_Conciliados_CHEQUES_Conciliacion = New Global.System.Data.DataRelation("FK_CHEQUES_Conciliados_CHEQUES_Conciliacion", New Global.System.Data.DataColumn() {Me.tableCHEQUES_Conciliacion.CodigoChequeColumn}, New Global.System.Data.DataColumn() {Me.tableCHEQUES_Conciliados.CodigoChequeInteresColumn}, false)
        Me.Relations.Add(Me.relationFK_CHEQUES_Conciliados_CHEQUES_Conciliacion)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTables5() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeRelations5() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCheques() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBancos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTiposMovimiento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSucursales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDiario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeRelaciones() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeProveedores() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCuentas2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeInfoAdicionalCheques() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCamposPersonalizados() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCatalogos1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeValoresPersonalizados() As Boolean
        Return false
    End Function
    
End Class
End Namespace
