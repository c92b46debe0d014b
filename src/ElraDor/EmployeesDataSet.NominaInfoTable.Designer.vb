Namespace ElraDor
Partial Friend NotInheritable Class EmployeesDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class RRHH_NominaInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of NominaInfoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDNominaInfo = MyBase.Columns("IDNominaInfo")
            Me.columnIDNominaDetalle = MyBase.Columns("IDNominaDetalle")
            Me.columnArea = MyBase.Columns("Area")
            Me.columnZona = MyBase.Columns("Zona")
            Me.columnNumSuc = MyBase.Columns("NumSuc")
            Me.columnSalarioDiario = MyBase.Columns("SalarioDiario")
            Me.columnCuentaBancariaTransfer = MyBase.Columns("CuentaBancariaTransfer")
            Me.columnHorasDiarias = MyBase.Columns("HorasDiarias")
            Me.columnRegistroPatronal = MyBase.Columns("RegistroPatronal")
            Me.columnDiasJornada = MyBase.Columns("DiasJornada")
            Me.columnAplicaSub = MyBase.Columns("AplicaSub")
            Me.columnCategoria1 = MyBase.Columns("Categoria1")
            Me.columnCategoria2 = MyBase.Columns("Categoria2")
            Me.columnFaltas = MyBase.Columns("Faltas")
            Me.columnIncapcidades = MyBase.Columns("Incapcidades")
            Me.columnTotalISRGravado = MyBase.Columns("TotalISRGravado")
            Me.columnTotalISRExento = MyBase.Columns("TotalISRExento")
            Me.columnTotalIMSSGravado = MyBase.Columns("TotalIMSSGravado")
            Me.columnTotalIMSSExento = MyBase.Columns("TotalIMSSExento")
            Me.columnTotalDeducciones = MyBase.Columns("TotalDeducciones")
            Me.columnAplicarRetencionISR = MyBase.Columns("AplicarRetencionISR")
            Me.columnIDPuesto = MyBase.Columns("IDPuesto")
            Me.columnSalarioHora = MyBase.Columns("SalarioHora")
            Me.columnU_ID = MyBase.Columns("U_ID")
            Me.columnTipoIncapacidad = MyBase.Columns("TipoIncapacidad")
            Me.columnSalarioZona = MyBase.Columns("SalarioZona")
            Me.columnTipoPago = MyBase.Columns("TipoPago")
            Me.columnIDJornada = MyBase.Columns("IDJornada")
            Me.columnBancoPago = MyBase.Columns("BancoPago")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnTipoJornada = MyBase.Columns("TipoJornada")
            Me.columnTipoRegimen = MyBase.Columns("TipoRegimen")
            Me.columnTipoContrato = MyBase.Columns("TipoContrato")
            Me.columnNumeroContrato = MyBase.Columns("NumeroContrato")
            Me.columnBloqueado = MyBase.Columns("Bloqueado")
            Me.columnMetodoPago = MyBase.Columns("MetodoPago")
            Me.columnDomingos = MyBase.Columns("Domingos")
            Me.columnUUIDSAT = MyBase.Columns("UUIDSAT")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnFolio = MyBase.Columns("Folio")
            Me.columnFechaTimbrado = MyBase.Columns("FechaTimbrado")
            Me.columnFechaCancelado = MyBase.Columns("FechaCancelado")
            Me.columnDataInfo = MyBase.Columns("DataInfo")
            Me.columnISRRetenido = MyBase.Columns("ISRRetenido")
            Me.columnSubsidioOtorgado = MyBase.Columns("SubsidioOtorgado")
            Me.columnISRCorrespondido = MyBase.Columns("ISRCorrespondido")
            Me.columnSubsidioCorrespondido = MyBase.Columns("SubsidioCorrespondido")
            Me.columnIMSS_Retenido = MyBase.Columns("IMSS_Retenido")
            Me.columnIDJornada1 = MyBase.Columns("IDJornada1")
            Me.columnDesde = MyBase.Columns("Desde")
            Me.columnHasta = MyBase.Columns("Hasta")
            Me.columnNombreJornada = MyBase.Columns("NombreJornada")
            Me.columnJornada_DiasJornada = MyBase.Columns("Jornada_DiasJornada")
            Me.columnJornada_DiasTrabajables = MyBase.Columns("Jornada_DiasTrabajables")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDNominaInfo = New Global.System.Data.DataColumn("IDNominaInfo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDNominaInfo)
            Me.columnIDNominaDetalle = New Global.System.Data.DataColumn("IDNominaDetalle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDNominaDetalle)
            Me.columnArea = New Global.System.Data.DataColumn("Area", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea)
            Me.columnZona = New Global.System.Data.DataColumn("Zona", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZona)
            Me.columnNumSuc = New Global.System.Data.DataColumn("NumSuc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumSuc)
            Me.columnSalarioDiario = New Global.System.Data.DataColumn("SalarioDiario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalarioDiario)
            Me.columnCuentaBancariaTransfer = New Global.System.Data.DataColumn("CuentaBancariaTransfer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuentaBancariaTransfer)
            Me.columnHorasDiarias = New Global.System.Data.DataColumn("HorasDiarias", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHorasDiarias)
            Me.columnRegistroPatronal = New Global.System.Data.DataColumn("RegistroPatronal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistroPatronal)
            Me.columnDiasJornada = New Global.System.Data.DataColumn("DiasJornada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasJornada)
            Me.columnAplicaSub = New Global.System.Data.DataColumn("AplicaSub", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicaSub)
            Me.columnCategoria1 = New Global.System.Data.DataColumn("Categoria1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoria1)
            Me.columnCategoria2 = New Global.System.Data.DataColumn("Categoria2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoria2)
            Me.columnFaltas = New Global.System.Data.DataColumn("Faltas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaltas)
            Me.columnIncapcidades = New Global.System.Data.DataColumn("Incapcidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncapcidades)
            Me.columnTotalISRGravado = New Global.System.Data.DataColumn("TotalISRGravado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalISRGravado)
            Me.columnTotalISRExento = New Global.System.Data.DataColumn("TotalISRExento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalISRExento)
            Me.columnTotalIMSSGravado = New Global.System.Data.DataColumn("TotalIMSSGravado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalIMSSGravado)
            Me.columnTotalIMSSExento = New Global.System.Data.DataColumn("TotalIMSSExento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalIMSSExento)
            Me.columnTotalDeducciones = New Global.System.Data.DataColumn("TotalDeducciones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalDeducciones)
            Me.columnAplicarRetencionISR = New Global.System.Data.DataColumn("AplicarRetencionISR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicarRetencionISR)
            Me.columnIDPuesto = New Global.System.Data.DataColumn("IDPuesto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDPuesto)
            Me.columnSalarioHora = New Global.System.Data.DataColumn("SalarioHora", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalarioHora)
            Me.columnU_ID = New Global.System.Data.DataColumn("U_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_ID)
            Me.columnTipoIncapacidad = New Global.System.Data.DataColumn("TipoIncapacidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoIncapacidad)
            Me.columnSalarioZona = New Global.System.Data.DataColumn("SalarioZona", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalarioZona)
            Me.columnTipoPago = New Global.System.Data.DataColumn("TipoPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoPago)
            Me.columnIDJornada = New Global.System.Data.DataColumn("IDJornada", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDJornada)
            Me.columnBancoPago = New Global.System.Data.DataColumn("BancoPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancoPago)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnTipoJornada = New Global.System.Data.DataColumn("TipoJornada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoJornada)
            Me.columnTipoRegimen = New Global.System.Data.DataColumn("TipoRegimen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoRegimen)
            Me.columnTipoContrato = New Global.System.Data.DataColumn("TipoContrato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoContrato)
            Me.columnNumeroContrato = New Global.System.Data.DataColumn("NumeroContrato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroContrato)
            Me.columnBloqueado = New Global.System.Data.DataColumn("Bloqueado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueado)
            Me.columnMetodoPago = New Global.System.Data.DataColumn("MetodoPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetodoPago)
            Me.columnDomingos = New Global.System.Data.DataColumn("Domingos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomingos)
            Me.columnUUIDSAT = New Global.System.Data.DataColumn("UUIDSAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUUIDSAT)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnFolio = New Global.System.Data.DataColumn("Folio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolio)
            Me.columnFechaTimbrado = New Global.System.Data.DataColumn("FechaTimbrado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaTimbrado)
            Me.columnFechaCancelado = New Global.System.Data.DataColumn("FechaCancelado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaCancelado)
            Me.columnDataInfo = New Global.System.Data.DataColumn("DataInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInfo)
            Me.columnISRRetenido = New Global.System.Data.DataColumn("ISRRetenido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISRRetenido)
            Me.columnSubsidioOtorgado = New Global.System.Data.DataColumn("SubsidioOtorgado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubsidioOtorgado)
            Me.columnISRCorrespondido = New Global.System.Data.DataColumn("ISRCorrespondido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISRCorrespondido)
            Me.columnSubsidioCorrespondido = New Global.System.Data.DataColumn("SubsidioCorrespondido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubsidioCorrespondido)
            Me.columnIMSS_Retenido = New Global.System.Data.DataColumn("IMSS_Retenido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMSS_Retenido)
            Me.columnIDJornada1 = New Global.System.Data.DataColumn("IDJornada1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDJornada1)
            Me.columnDesde = New Global.System.Data.DataColumn("Desde", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesde)
            Me.columnHasta = New Global.System.Data.DataColumn("Hasta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasta)
            Me.columnNombreJornada = New Global.System.Data.DataColumn("NombreJornada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreJornada)
            Me.columnJornada_DiasJornada = New Global.System.Data.DataColumn("Jornada_DiasJornada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJornada_DiasJornada)
            Me.columnJornada_DiasTrabajables = New Global.System.Data.DataColumn("Jornada_DiasTrabajables", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJornada_DiasTrabajables)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_RRHH_NominaInfo", New Global.System.Data.DataColumn() {Me.columnIDNominaInfo}, true))
            Me.columnIDNominaInfo.AutoIncrement = true
            Me.columnIDNominaInfo.AutoIncrementSeed = -1
            Me.columnIDNominaInfo.AutoIncrementStep = -1
            Me.columnIDNominaInfo.AllowDBNull = false
            Me.columnIDNominaInfo.ReadOnly = true
            Me.columnIDNominaInfo.Unique = true
            Me.columnArea.MaxLength = 50
            Me.columnZona.MaxLength = 50
            Me.columnCuentaBancariaTransfer.MaxLength = 50
            Me.columnRegistroPatronal.MaxLength = 50
            Me.columnCategoria1.MaxLength = 50
            Me.columnCategoria2.MaxLength = 50
            Me.columnU_ID.MaxLength = 50
            Me.columnTipoIncapacidad.MaxLength = 50
            Me.columnTipoPago.MaxLength = 50
            Me.columnBancoPago.MaxLength = 50
            Me.columnTipoJornada.MaxLength = 50
            Me.columnTipoContrato.MaxLength = 50
            Me.columnNumeroContrato.MaxLength = 50
            Me.columnMetodoPago.MaxLength = 50
            Me.columnUUIDSAT.MaxLength = 50
            Me.columnSerie.MaxLength = 50
            Me.columnDataInfo.MaxLength = 2147483647
            Me.columnNombreJornada.MaxLength = 50
            Me.InitRowColumns
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewNominaInfoRow() As NominaInfoRow
            Return CType(Me.NewRow,NominaInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NominaInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NominaInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RRHH_NominaInfoRowChanged(Me, New NominaInfoRowChangeEvent(CType(e.Row,NominaInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RRHH_NominaInfoRowChanging(Me, New NominaInfoRowChangeEvent(CType(e.Row,NominaInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RRHH_NominaInfoRowDeleted(Me, New NominaInfoRowChangeEvent(CType(e.Row,NominaInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RRHH_NominaInfoRowDeleting(Me, New NominaInfoRowChangeEvent(CType(e.Row,NominaInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub AddNominaInfoRow(ByVal row As NominaInfoRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
End Namespace
