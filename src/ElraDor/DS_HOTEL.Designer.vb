Namespace ElraDor
Partial Public Class DS_HOTEL
    Inherits Global.System.Data.DataSet
    
    Private tableHOT_Rooms As HOT_RoomsDataTable
    
    Private tableHOT_Reservaciones As HOT_ReservacionesDataTable
    
    Private tableHOT_CheckInInfo As HOT_CheckInInfoDataTable
    
    Private tableHOT_Rooms_Tipos As HOT_Rooms_TiposDataTable
    
    Private tableHOT_RoomsAudit As HOT_RoomsAuditDataTable
    
    Private tableHOT_CheckInInfo_Rooms As HOT_CheckInInfo_RoomsDataTable
    
    Private tableHOT_CheckInInfo_Rooms_Detalle As HOT_CheckInInfo_Rooms_DetalleDataTable
    
    Private tableHOT_Tarifas As HOT_TarifasDataTable
    
    Private tableChekInList As ChekInListDataTable
    
    Private tableHOT_Planes As HOT_PlanesDataTable
    
    Private tableHOT_CheckInInfoMovimientos As HOT_CheckInInfoMovimientosDataTable
    
    Private tableRoomsCronograma As RoomsCronogramaDataTable
    
    Private tableCatalogos1 As Catalogos1DataTable
    
    Private tableHOT_Agencias As HOT_AgenciasDataTable
    
    Private tableHOT_Agencias_Planes As HOT_Agencias_PlanesDataTable
    
    Private tableHOT_Planes_Tarifas As HOT_Planes_TarifasDataTable
    
    Private tableHOT_Planes_Complementos As HOT_Planes_ComplementosDataTable
    
    Private tableProductos As ProductosDataTable
    
    Private tableResumenEjecutivoIngresos As ResumenEjecutivoIngresosDataTable
    
    Private tableResumenEjecutivoHabitaciones As ResumenEjecutivoHabitacionesDataTable
    
    Private tableRelaciones As RelacionesDataTable
    
    Private tableEstadoCuenta As EstadoCuentaDataTable
    
    Private tableNochesGeneradas As NochesGeneradasDataTable
    
    Private relationFK_HOT_CheckInInfo_HOT_Reservaciones As Global.System.Data.DataRelation
    
    Private relationFK_HOT_Rooms_HOT_Rooms_Tipos As Global.System.Data.DataRelation
    
    Private relationFK_HOT_CheckInInfo_Rooms_HOT_CheckInInfo As Global.System.Data.DataRelation
    
    Private relationFK_HOT_CheckInInfo_Rooms_HOT_Rooms As Global.System.Data.DataRelation
    
    Private relationFK_HOT_CheckInInfo_Rooms_Detalle_HOT_CheckInInfo_Rooms As Global.System.Data.DataRelation
    
    Private relationFK_HOT_Tarifas_HOT_Rooms_Tipos As Global.System.Data.DataRelation
    
    Private relationFK_HOT_RoomsAudit_HOT_Rooms As Global.System.Data.DataRelation
    
    Private relationFK_HOT_Rooms_HOT_Rooms_Tipos1 As Global.System.Data.DataRelation
    
    Private relationFK_HOT_CheckInInfo_Rooms_HOT_Rooms1 As Global.System.Data.DataRelation
    
    Private relationFK_HOT_CheckInInfo_HOT_Agencias As Global.System.Data.DataRelation
    
    Private relationFK_HOT_Agencias_Planes_HOT_Agencias As Global.System.Data.DataRelation
    
    Private relationFK_HOT_Agencias_Planes_HOT_Planes As Global.System.Data.DataRelation
    
    Private relationFK_HOT_Planes_Tarifas_HOT_Planes As Global.System.Data.DataRelation
    
    Private relationFK_HOT_Planes_Complementos_HOT_Planes As Global.System.Data.DataRelation
    
    Private relationFK_HOT_RoomsAudit_HOT_Rooms1 As Global.System.Data.DataRelation
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("HOT_Rooms")) Is Nothing) Then
                MyBase.Tables.Add(New HOT_RoomsDataTable(ds.Tables("HOT_Rooms")))
            End If
            If (Not (ds.Tables("HOT_Reservaciones")) Is Nothing) Then
                MyBase.Tables.Add(New HOT_ReservacionesDataTable(ds.Tables("HOT_Reservaciones")))
            End If
            If (Not (ds.Tables("HOT_CheckInInfo")) Is Nothing) Then
                MyBase.Tables.Add(New HOT_CheckInInfoDataTable(ds.Tables("HOT_CheckInInfo")))
            End If
            If (Not (ds.Tables("HOT_Rooms_Tipos")) Is Nothing) Then
                MyBase.Tables.Add(New HOT_Rooms_TiposDataTable(ds.Tables("HOT_Rooms_Tipos")))
            End If
            If (Not (ds.Tables("HOT_RoomsAudit")) Is Nothing) Then
                MyBase.Tables.Add(New HOT_RoomsAuditDataTable(ds.Tables("HOT_RoomsAudit")))
            End If
            If (Not (ds.Tables("HOT_CheckInInfo_Rooms")) Is Nothing) Then
                MyBase.Tables.Add(New HOT_CheckInInfo_RoomsDataTable(ds.Tables("HOT_CheckInInfo_Rooms")))
            End If
            If (Not (ds.Tables("HOT_CheckInInfo_Rooms_Detalle")) Is Nothing) Then
                MyBase.Tables.Add(New HOT_CheckInInfo_Rooms_DetalleDataTable(ds.Tables("HOT_CheckInInfo_Rooms_Detalle")))
            End If
            If (Not (ds.Tables("HOT_Tarifas")) Is Nothing) Then
                MyBase.Tables.Add(New HOT_TarifasDataTable(ds.Tables("HOT_Tarifas")))
            End If
            If (Not (ds.Tables("ChekInList")) Is Nothing) Then
                MyBase.Tables.Add(New ChekInListDataTable(ds.Tables("ChekInList")))
            End If
            If (Not (ds.Tables("HOT_Planes")) Is Nothing) Then
                MyBase.Tables.Add(New HOT_PlanesDataTable(ds.Tables("HOT_Planes")))
            End If
            If (Not (ds.Tables("HOT_CheckInInfoMovimientos")) Is Nothing) Then
                MyBase.Tables.Add(New HOT_CheckInInfoMovimientosDataTable(ds.Tables("HOT_CheckInInfoMovimientos")))
            End If
            If (Not (ds.Tables("RoomsCronograma")) Is Nothing) Then
                MyBase.Tables.Add(New RoomsCronogramaDataTable(ds.Tables("RoomsCronograma")))
            End If
            If (Not (ds.Tables("Catalogos1")) Is Nothing) Then
                MyBase.Tables.Add(New Catalogos1DataTable(ds.Tables("Catalogos1")))
            End If
            If (Not (ds.Tables("HOT_Agencias")) Is Nothing) Then
                MyBase.Tables.Add(New HOT_AgenciasDataTable(ds.Tables("HOT_Agencias")))
            End If
            If (Not (ds.Tables("HOT_Agencias_Planes")) Is Nothing) Then
                MyBase.Tables.Add(New HOT_Agencias_PlanesDataTable(ds.Tables("HOT_Agencias_Planes")))
            End If
            If (Not (ds.Tables("HOT_Planes_Tarifas")) Is Nothing) Then
                MyBase.Tables.Add(New HOT_Planes_TarifasDataTable(ds.Tables("HOT_Planes_Tarifas")))
            End If
            If (Not (ds.Tables("HOT_Planes_Complementos")) Is Nothing) Then
                MyBase.Tables.Add(New HOT_Planes_ComplementosDataTable(ds.Tables("HOT_Planes_Complementos")))
            End If
            If (Not (ds.Tables("Productos")) Is Nothing) Then
                MyBase.Tables.Add(New ProductosDataTable(ds.Tables("Productos")))
            End If
            If (Not (ds.Tables("ResumenEjecutivoIngresos")) Is Nothing) Then
                MyBase.Tables.Add(New ResumenEjecutivoIngresosDataTable(ds.Tables("ResumenEjecutivoIngresos")))
            End If
            If (Not (ds.Tables("ResumenEjecutivoHabitaciones")) Is Nothing) Then
                MyBase.Tables.Add(New ResumenEjecutivoHabitacionesDataTable(ds.Tables("ResumenEjecutivoHabitaciones")))
            End If
            If (Not (ds.Tables("Relaciones")) Is Nothing) Then
                MyBase.Tables.Add(New RelacionesDataTable(ds.Tables("Relaciones")))
            End If
            If (Not (ds.Tables("EstadoCuenta")) Is Nothing) Then
                MyBase.Tables.Add(New EstadoCuentaDataTable(ds.Tables("EstadoCuenta")))
            End If
            If (Not (ds.Tables("NochesGeneradas")) Is Nothing) Then
                MyBase.Tables.Add(New NochesGeneradasDataTable(ds.Tables("NochesGeneradas")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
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
        Me.InitVars(True)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableHOT_Rooms = CType(MyBase.Tables("HOT_Rooms"),HOT_RoomsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableHOT_Rooms) Is Nothing) Then
                Me.tableHOT_Rooms.InitVars()
            End If
        End If
        Me.tableHOT_Reservaciones = CType(MyBase.Tables("HOT_Reservaciones"),HOT_ReservacionesDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableHOT_Reservaciones) Is Nothing)) Then
            Me.tableHOT_Reservaciones.InitVars()
        End If
        Me.tableHOT_CheckInInfo = CType(MyBase.Tables("HOT_CheckInInfo"),HOT_CheckInInfoDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableHOT_CheckInInfo) Is Nothing)) Then
            Me.tableHOT_CheckInInfo.InitVars()
        End If
        Me.tableHOT_Rooms_Tipos = CType(MyBase.Tables("HOT_Rooms_Tipos"),HOT_Rooms_TiposDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableHOT_Rooms_Tipos) Is Nothing)) Then
            Me.tableHOT_Rooms_Tipos.InitVars()
        End If
        Me.tableHOT_RoomsAudit = CType(MyBase.Tables("HOT_RoomsAudit"),HOT_RoomsAuditDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableHOT_RoomsAudit) Is Nothing)) Then
            Me.tableHOT_RoomsAudit.InitVars()
        End If
        Me.tableHOT_CheckInInfo_Rooms = CType(MyBase.Tables("HOT_CheckInInfo_Rooms"),HOT_CheckInInfo_RoomsDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableHOT_CheckInInfo_Rooms) Is Nothing)) Then
            Me.tableHOT_CheckInInfo_Rooms.InitVars()
        End If
        Me.tableHOT_CheckInInfo_Rooms_Detalle = CType(MyBase.Tables("HOT_CheckInInfo_Rooms_Detalle"),HOT_CheckInInfo_Rooms_DetalleDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableHOT_CheckInInfo_Rooms_Detalle) Is Nothing)) Then
            Me.tableHOT_CheckInInfo_Rooms_Detalle.InitVars()
        End If
        Me.tableHOT_Tarifas = CType(MyBase.Tables("HOT_Tarifas"),HOT_TarifasDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableHOT_Tarifas) Is Nothing)) Then
            Me.tableHOT_Tarifas.InitVars()
        End If
        Me.tableChekInList = CType(MyBase.Tables("ChekInList"),ChekInListDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableChekInList) Is Nothing)) Then
            Me.tableChekInList.InitVars()
        End If
        Me.tableHOT_Planes = CType(MyBase.Tables("HOT_Planes"),HOT_PlanesDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableHOT_Planes) Is Nothing)) Then
            Me.tableHOT_Planes.InitVars()
        End If
        Me.tableHOT_CheckInInfoMovimientos = CType(MyBase.Tables("HOT_CheckInInfoMovimientos"),HOT_CheckInInfoMovimientosDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableHOT_CheckInInfoMovimientos) Is Nothing)) Then
            Me.tableHOT_CheckInInfoMovimientos.InitVars()
        End If
        Me.tableRoomsCronograma = CType(MyBase.Tables("RoomsCronograma"),RoomsCronogramaDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableRoomsCronograma) Is Nothing)) Then
            Me.tableRoomsCronograma.InitVars()
        End If
        Me.tableCatalogos1 = CType(MyBase.Tables("Catalogos1"),Catalogos1DataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableCatalogos1) Is Nothing)) Then
            Me.tableCatalogos1.InitVars()
        End If
        Me.tableHOT_Agencias = CType(MyBase.Tables("HOT_Agencias"),HOT_AgenciasDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableHOT_Agencias) Is Nothing)) Then
            Me.tableHOT_Agencias.InitVars()
        End If
        Me.tableHOT_Agencias_Planes = CType(MyBase.Tables("HOT_Agencias_Planes"),HOT_Agencias_PlanesDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableHOT_Agencias_Planes) Is Nothing)) Then
            Me.tableHOT_Agencias_Planes.InitVars()
        End If
        Me.tableHOT_Planes_Tarifas = CType(MyBase.Tables("HOT_Planes_Tarifas"),HOT_Planes_TarifasDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableHOT_Planes_Tarifas) Is Nothing)) Then
            Me.tableHOT_Planes_Tarifas.InitVars()
        End If
        Me.tableHOT_Planes_Complementos = CType(MyBase.Tables("HOT_Planes_Complementos"),HOT_Planes_ComplementosDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableHOT_Planes_Complementos) Is Nothing)) Then
            Me.tableHOT_Planes_Complementos.InitVars()
        End If
        Me.tableProductos = CType(MyBase.Tables("Productos"),ProductosDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableProductos) Is Nothing)) Then
            Me.tableProductos.InitVars()
        End If
        Me.tableResumenEjecutivoIngresos = CType(MyBase.Tables("ResumenEjecutivoIngresos"),ResumenEjecutivoIngresosDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableResumenEjecutivoIngresos) Is Nothing)) Then
            Me.tableResumenEjecutivoIngresos.InitVars()
        End If
        Me.tableResumenEjecutivoHabitaciones = CType(MyBase.Tables("ResumenEjecutivoHabitaciones"),ResumenEjecutivoHabitacionesDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableResumenEjecutivoHabitaciones) Is Nothing)) Then
            Me.tableResumenEjecutivoHabitaciones.InitVars()
        End If
        Me.tableRelaciones = CType(MyBase.Tables("Relaciones"),RelacionesDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableRelaciones) Is Nothing)) Then
            Me.tableRelaciones.InitVars()
        End If
        Me.tableEstadoCuenta = CType(MyBase.Tables("EstadoCuenta"),EstadoCuentaDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableEstadoCuenta) Is Nothing)) Then
            Me.tableEstadoCuenta.InitVars()
        End If
        Me.tableNochesGeneradas = CType(MyBase.Tables("NochesGeneradas"),NochesGeneradasDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableNochesGeneradas) Is Nothing)) Then
            Me.tableNochesGeneradas.InitVars()
        End If
        Me.relationFK_HOT_CheckInInfo_HOT_Reservaciones = Me.Relations("FK_HOT_CheckInInfo_HOT_Reservaciones")
        Me.relationFK_HOT_Rooms_HOT_Rooms_Tipos = Me.Relations("FK_HOT_Rooms_HOT_Rooms_Tipos")
        Me.relationFK_HOT_CheckInInfo_Rooms_HOT_CheckInInfo = Me.Relations("FK_HOT_CheckInInfo_Rooms_HOT_CheckInInfo")
        Me.relationFK_HOT_CheckInInfo_Rooms_HOT_Rooms = Me.Relations("FK_HOT_CheckInInfo_Rooms_HOT_Rooms")
        Me.relationFK_HOT_CheckInInfo_Rooms_Detalle_HOT_CheckInInfo_Rooms = Me.Relations("FK_HOT_CheckInInfo_Rooms_Detalle_HOT_CheckInInfo_Rooms")
        Me.relationFK_HOT_Tarifas_HOT_Rooms_Tipos = Me.Relations("FK_HOT_Tarifas_HOT_Rooms_Tipos")
        Me.relationFK_HOT_RoomsAudit_HOT_Rooms = Me.Relations("FK_HOT_RoomsAudit_HOT_Rooms")
        Me.relationFK_HOT_Rooms_HOT_Rooms_Tipos1 = Me.Relations("FK_HOT_Rooms_HOT_Rooms_Tipos1")
        Me.relationFK_HOT_CheckInInfo_Rooms_HOT_Rooms1 = Me.Relations("FK_HOT_CheckInInfo_Rooms_HOT_Rooms1")
        Me.relationFK_HOT_CheckInInfo_HOT_Agencias = Me.Relations("FK_HOT_CheckInInfo_HOT_Agencias")
        Me.relationFK_HOT_Agencias_Planes_HOT_Agencias = Me.Relations("FK_HOT_Agencias_Planes_HOT_Agencias")
        Me.relationFK_HOT_Agencias_Planes_HOT_Planes = Me.Relations("FK_HOT_Agencias_Planes_HOT_Planes")
        Me.relationFK_HOT_Planes_Tarifas_HOT_Planes = Me.Relations("FK_HOT_Planes_Tarifas_HOT_Planes")
        Me.relationFK_HOT_Planes_Complementos_HOT_Planes = Me.Relations("FK_HOT_Planes_Complementos_HOT_Planes")
        Me.relationFK_HOT_RoomsAudit_HOT_Rooms1 = Me.Relations("FK_HOT_RoomsAudit_HOT_Rooms1")
    End Sub
    
End Class
End Namespace
