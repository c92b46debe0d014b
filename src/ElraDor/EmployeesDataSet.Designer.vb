Namespace ElraDor
Partial Friend NotInheritable Class EmployeesDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableRRHH_NominaDetalle As RRHH_NominaDetalleDataTable
    
    Private tableRRHH_NominaInfo As RRHH_NominaInfoDataTable
    
    Private tableRRHH_NominaPrestaciones As RRHH_NominaPrestacionesDataTable
    
    Private tableRRHH_Nominas As RRHH_NominasDataTable
    
    Private tableEmpresas As EmpresasDataTable
    
    Private tableRRHH_Jornadas As RRHH_JornadasDataTable
    
    Private tableAreas As AreasDataTable
    
    Private tableRRHH_RegistrosPatronales As RRHH_RegistrosPatronalesDataTable
    
    Private tableRRHH_SalariosMinimos As RRHH_SalariosMinimosDataTable
    
    Private tableRRHH_Puestos As RRHH_PuestosDataTable
    
    Private tableSucursales As SucursalesDataTable
    
    Private tableRRHH_Prestaciones As RRHH_PrestacionesDataTable
    
    Private tableRRHH_EMPLEADOS As RRHH_EMPLEADOSDataTable
    
    Private tableRRHH_Prestamos As RRHH_PrestamosDataTable
    
    Private tableEmpleadosEnPlantilla As EmpleadosEnPlantillaDataTable
    
    Private tableRRHH_TablasImpuestos As RRHH_TablasImpuestosDataTable
    
    Private tableBancos As BancosDataTable
    
    Private relationFK_RRHH_NominaPrestaciones_RRHH_NominaInfo As Global.System.Data.DataRelation
    
    Private relationFK_RRHH_NominaDetalle_RRHH_Nominas As Global.System.Data.DataRelation
    
    Private relationFK_RRHH_NominaInfo_RRHH_NominaDetalle As Global.System.Data.DataRelation
    
    Private relationFK_RRHH_Nominas_RRHH_Jornadas As Global.System.Data.DataRelation
    
    Private relationFK_RRHH_NominaInfo_RRHH_RegistrosPatronales As Global.System.Data.DataRelation
    
    Private relationFK_RRHH_NominaInfo_RRHH_SalariosMinimos As Global.System.Data.DataRelation
    
    Private relationFK_RRHH_NominaInfo_RRHH_Puestos As Global.System.Data.DataRelation
    
    Private relationFK_RRHH_NominaPrestaciones_RRHH_Prestaciones As Global.System.Data.DataRelation
    
    Private relationFK_RRHH_NominaDetalle_RRHH_EMPLEADOS As Global.System.Data.DataRelation
    
    Private relationFK_RRHH_NominaPrestaciones_RRHH_Prestamos As Global.System.Data.DataRelation
    
    Private relationFK_RRHH_TablasImpuestos_RRHH_Jornadas As Global.System.Data.DataRelation
    
    Private relationFK_RRHH_Nominas_RRHH_Jornadas1 As Global.System.Data.DataRelation
    
    Private relationFK_RRHH_TablasImpuestos_RRHH_Jornadas1 As Global.System.Data.DataRelation
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal upgrade As Boolean)
        Me.tableRRHH_NominaDetalle = CType(MyBase.Tables("RRHH_NominaDetalle"),RRHH_NominaDetalleDataTable)
        If (upgrade = true) Then
            If (Not (Me.tableRRHH_NominaDetalle) Is Nothing) Then
                Me.tableRRHH_NominaDetalle.InitVars
            End If
        End If
        Me.tableRRHH_NominaInfo = CType(MyBase.Tables("RRHH_NominaInfo"),RRHH_NominaInfoDataTable)
        If (upgrade = true) Then
            If (Not (Me.tableRRHH_NominaInfo) Is Nothing) Then
                Me.tableRRHH_NominaInfo.InitVars
            End If
        End If
        Me.tableRRHH_NominaPrestaciones = CType(MyBase.Tables("RRHH_NominaPrestaciones"),RRHH_NominaPrestacionesDataTable)
        If (upgrade = true) Then
            If (Not (Me.tableRRHH_NominaPrestaciones) Is Nothing) Then
                Me.tableRRHH_NominaPrestaciones.InitVars
            End If
        End If
        Me.tableRRHH_Nominas = CType(MyBase.Tables("RRHH_Nominas"),RRHH_NominasDataTable)
        If (upgrade = true) Then
            If (Not (Me.tableRRHH_Nominas) Is Nothing) Then
                Me.tableRRHH_Nominas.InitVars
            End If
        End If
        Me.tableEmpresas = CType(MyBase.Tables("Empresas"),EmpresasDataTable)
        If (upgrade = true) Then
            If (Not (Me.tableEmpresas) Is Nothing) Then
                Me.tableEmpresas.InitVars
            End If
        End If
        Me.tableRRHH_Jornadas = CType(MyBase.Tables("RRHH_Jornadas"),RRHH_JornadasDataTable)
        If (upgrade = true) Then
            If (Not (Me.tableRRHH_Jornadas) Is Nothing) Then
                Me.tableRRHH_Jornadas.InitVars
            End If
        End If
        Me.tableAreas = CType(MyBase.Tables("Areas"),AreasDataTable)
        If (upgrade = true) Then
            If (Not (Me.tableAreas) Is Nothing) Then
                Me.tableAreas.InitVars
            End If
        End If
        Me.tableRRHH_RegistrosPatronales = CType(MyBase.Tables("RRHH_RegistrosPatronales"),RRHH_RegistrosPatronalesDataTable)
        If (upgrade = true) Then
            If (Not (Me.tableRRHH_RegistrosPatronales) Is Nothing) Then
                Me.tableRRHH_RegistrosPatronales.InitVars
            End If
        End If
        Me.tableRRHH_SalariosMinimos = CType(MyBase.Tables("RRHH_SalariosMinimos"),RRHH_SalariosMinimosDataTable)
        If (upgrade = true) Then
            If (Not (Me.tableRRHH_SalariosMinimos) Is Nothing) Then
                Me.tableRRHH_SalariosMinimos.InitVars
            End If
        End If
        Me.tableRRHH_Puestos = CType(MyBase.Tables("RRHH_Puestos"),RRHH_PuestosDataTable)
        If (upgrade = true) Then
            If (Not (Me.tableRRHH_Puestos) Is Nothing) Then
                Me.tableRRHH_Puestos.InitVars
            End If
        End If
        Me.tableSucursales = CType(MyBase.Tables("Sucursales"),SucursalesDataTable)
        If (upgrade = true) Then
            If (Not (Me.tableSucursales) Is Nothing) Then
                Me.tableSucursales.InitVars
            End If
        End If
        Me.tableRRHH_Prestaciones = CType(MyBase.Tables("RRHH_Prestaciones"),RRHH_PrestacionesDataTable)
        If (upgrade = true) Then
            If (Not (Me.tableRRHH_Prestaciones) Is Nothing) Then
                Me.tableRRHH_Prestaciones.InitVars
            End If
        End If
        Me.tableRRHH_EMPLEADOS = CType(MyBase.Tables("RRHH_EMPLEADOS"),RRHH_EMPLEADOSDataTable)
        If (upgrade = true) Then
            If (Not (Me.tableRRHH_EMPLEADOS) Is Nothing) Then
                Me.tableRRHH_EMPLEADOS.InitColumns
            End If
        End If
        Me.tableRRHH_Prestamos = CType(MyBase.Tables("RRHH_Prestamos"),RRHH_PrestamosDataTable)
        If (upgrade = true) Then
            If (Not (Me.tableRRHH_Prestamos) Is Nothing) Then
                Me.tableRRHH_Prestamos.InitColumns
            End If
        End If
        Me.tableEmpleadosEnPlantilla = CType(MyBase.Tables("EmpleadosEnPlantilla"),EmpleadosEnPlantillaDataTable)
        If (upgrade = true) Then
            If (Not (Me.tableEmpleadosEnPlantilla) Is Nothing) Then
                Me.tableEmpleadosEnPlantilla.InitColumns
            End If
        End If
        Me.tableRRHH_TablasImpuestos = CType(MyBase.Tables("RRHH_TablasImpuestos"),RRHH_TablasImpuestosDataTable)
        If (upgrade = true) Then
            If (Not (Me.tableRRHH_TablasImpuestos) Is Nothing) Then
                Me.tableRRHH_TablasImpuestos.InitVars
            End If
        End If
        Me.tableBancos = CType(MyBase.Tables("Bancos"),BancosDataTable)
        If (upgrade = true) Then
            If (Not (Me.tableBancos) Is Nothing) Then
                Me.tableBancos.InitVars
            End If
        End If
        Me.relationFK_RRHH_NominaPrestaciones_RRHH_NominaInfo = Me.Relations("FK_RRHH_NominaPrestaciones_RRHH_NominaInfo")
        Me.relationFK_RRHH_NominaDetalle_RRHH_Nominas = Me.Relations("FK_RRHH_NominaDetalle_RRHH_Nominas")
        Me.relationFK_RRHH_NominaInfo_RRHH_NominaDetalle = Me.Relations("FK_RRHH_NominaInfo_RRHH_NominaDetalle")
        Me.relationFK_RRHH_Nominas_RRHH_Jornadas = Me.Relations("FK_RRHH_Nominas_RRHH_Jornadas")
        Me.relationFK_RRHH_NominaInfo_RRHH_RegistrosPatronales = Me.Relations("FK_RRHH_NominaInfo_RRHH_RegistrosPatronales")
        Me.relationFK_RRHH_NominaInfo_RRHH_SalariosMinimos = Me.Relations("FK_RRHH_NominaInfo_RRHH_SalariosMinimos")
        Me.relationFK_RRHH_NominaInfo_RRHH_Puestos = Me.Relations("FK_RRHH_NominaInfo_RRHH_Puestos")
        Me.relationFK_RRHH_NominaPrestaciones_RRHH_Prestaciones = Me.Relations("FK_RRHH_NominaPrestaciones_RRHH_Prestaciones")
        Me.relationFK_RRHH_NominaDetalle_RRHH_EMPLEADOS = Me.Relations("FK_RRHH_NominaDetalle_RRHH_EMPLEADOS")
        Me.relationFK_RRHH_NominaPrestaciones_RRHH_Prestamos = Me.Relations("FK_RRHH_NominaPrestaciones_RRHH_Prestamos")
        Me.relationFK_RRHH_TablasImpuestos_RRHH_Jornadas = Me.Relations("FK_RRHH_TablasImpuestos_RRHH_Jornadas")
        Me.relationFK_RRHH_Nominas_RRHH_Jornadas1 = Me.Relations("FK_RRHH_Nominas_RRHH_Jornadas1")
        Me.relationFK_RRHH_TablasImpuestos_RRHH_Jornadas1 = Me.Relations("FK_RRHH_TablasImpuestos_RRHH_Jornadas1")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        MyBase.DataSetName = "SYSAVIA_RRHH"
        MyBase.Prefix = ""
        MyBase.Namespace = "http://www.tempuri.org/SYSAVIA_RRHH.xsd"
        MyBase.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableRRHH_NominaDetalle = New RRHH_NominaDetalleDataTable()
        MyBase.Tables.Add(Me.tableRRHH_NominaDetalle)
        Me.tableRRHH_NominaInfo = New RRHH_NominaInfoDataTable()
        MyBase.Tables.Add(Me.tableRRHH_NominaInfo)
        Me.tableRRHH_NominaPrestaciones = New RRHH_NominaPrestacionesDataTable()
        MyBase.Tables.Add(Me.tableRRHH_NominaPrestaciones)
        Me.tableRRHH_Nominas = New RRHH_NominasDataTable()
        MyBase.Tables.Add(Me.tableRRHH_Nominas)
        Me.tableEmpresas = New EmpresasDataTable()
        MyBase.Tables.Add(Me.tableEmpresas)
        Me.tableRRHH_Jornadas = New RRHH_JornadasDataTable()
        MyBase.Tables.Add(Me.tableRRHH_Jornadas)
        Me.tableAreas = New AreasDataTable()
        MyBase.Tables.Add(Me.tableAreas)
        Me.tableRRHH_RegistrosPatronales = New RRHH_RegistrosPatronalesDataTable()
        MyBase.Tables.Add(Me.tableRRHH_RegistrosPatronales)
        Me.tableRRHH_SalariosMinimos = New RRHH_SalariosMinimosDataTable()
        MyBase.Tables.Add(Me.tableRRHH_SalariosMinimos)
        Me.tableRRHH_Puestos = New RRHH_PuestosDataTable()
        MyBase.Tables.Add(Me.tableRRHH_Puestos)
        Me.tableSucursales = New SucursalesDataTable()
        MyBase.Tables.Add(Me.tableSucursales)
        Me.tableRRHH_Prestaciones = New RRHH_PrestacionesDataTable()
        MyBase.Tables.Add(Me.tableRRHH_Prestaciones)
        Me.tableRRHH_EMPLEADOS = New RRHH_EMPLEADOSDataTable()
        MyBase.Tables.Add(Me.tableRRHH_EMPLEADOS)
        Me.tableRRHH_Prestamos = New RRHH_PrestamosDataTable()
        MyBase.Tables.Add(Me.tableRRHH_Prestamos)
        Me.tableEmpleadosEnPlantilla = New EmpleadosEnPlantillaDataTable()
        MyBase.Tables.Add(Me.tableEmpleadosEnPlantilla)
        Me.tableRRHH_TablasImpuestos = New RRHH_TablasImpuestosDataTable()
        MyBase.Tables.Add(Me.tableRRHH_TablasImpuestos)
        Me.tableBancos = New BancosDataTable()
        MyBase.Tables.Add(Me.tableBancos)
        Me.relationFK_RRHH_NominaPrestaciones_RRHH_NominaInfo = New Global.System.Data.DataRelation("FK_RRHH_NominaPrestaciones_RRHH_NominaInfo", New Global.System.Data.DataColumn() {Me.tableRRHH_NominaInfo.IdNominaDetalleColumn}, New Global.System.Data.DataColumn() {Me.tableRRHH_NominaPrestaciones.IdNominaDetalleColumn}, false)
        Me.Relations.Add(Me.relationFK_RRHH_NominaPrestaciones_RRHH_NominaInfo)
        Me.relationFK_RRHH_NominaDetalle_RRHH_Nominas = New Global.System.Data.DataRelation("FK_RRHH_NominaDetalle_RRHH_Nominas", New Global.System.Data.DataColumn() {Me.tableRRHH_Nominas.IdNominaColumn}, New Global.System.Data.DataColumn() {Me.tableRRHH_NominaDetalle.IdNominaColumn}, false)
        Me.Relations.Add(Me.relationFK_RRHH_NominaDetalle_RRHH_Nominas)
        Me.relationFK_RRHH_NominaInfo_RRHH_NominaDetalle = New Global.System.Data.DataRelation("FK_RRHH_NominaInfo_RRHH_NominaDetalle", New Global.System.Data.DataColumn() {Me.tableRRHH_NominaDetalle.IdNominaDetalleColumn}, New Global.System.Data.DataColumn() {Me.tableRRHH_NominaInfo.IdNominaDetalleColumn}, false)
        Me.Relations.Add(Me.relationFK_RRHH_NominaInfo_RRHH_NominaDetalle)
        Me.relationFK_RRHH_Nominas_RRHH_Jornadas = New Global.System.Data.DataRelation("FK_RRHH_Nominas_RRHH_Jornadas", New Global.System.Data.DataColumn() {Me.tableRRHH_Jornadas.IdJornadaColumn}, New Global.System.Data.DataColumn() {Me.tableRRHH_Nominas.IdJornadaNominaColumn}, false)
        Me.Relations.Add(Me.relationFK_RRHH_Nominas_RRHH_Jornadas)
        Me.relationFK_RRHH_NominaInfo_RRHH_RegistrosPatronales = New Global.System.Data.DataRelation("FK_RRHH_NominaInfo_RRHH_RegistrosPatronales", New Global.System.Data.DataColumn() {Me.tableRRHH_RegistrosPatronales.IdRegistroPatronalColumn}, New Global.System.Data.DataColumn() {Me.tableRRHH_NominaInfo.IdRegistroPatronalColumn}, false)
        Me.Relations.Add(Me.relationFK_RRHH_NominaInfo_RRHH_RegistrosPatronales)
        Me.relationFK_RRHH_NominaInfo_RRHH_SalariosMinimos = New Global.System.Data.DataRelation("FK_RRHH_NominaInfo_RRHH_SalariosMinimos", New Global.System.Data.DataColumn() {Me.tableRRHH_SalariosMinimos.IdSalarioMinimoColumn}, New Global.System.Data.DataColumn() {Me.tableRRHH_NominaInfo.SalarioMinimoColumn}, false)
        Me.Relations.Add(Me.relationFK_RRHH_NominaInfo_RRHH_SalariosMinimos)
        Me.relationFK_RRHH_NominaInfo_RRHH_Puestos = New Global.System.Data.DataRelation("FK_RRHH_NominaInfo_RRHH_Puestos", New Global.System.Data.DataColumn() {Me.tableRRHH_Puestos.IdPuestoColumn}, New Global.System.Data.DataColumn() {Me.tableRRHH_NominaInfo.IdPuestoColumn}, false)
        Me.Relations.Add(Me.relationFK_RRHH_NominaInfo_RRHH_Puestos)
        Me.relationFK_RRHH_NominaPrestaciones_RRHH_Prestaciones = New Global.System.Data.DataRelation("FK_RRHH_NominaPrestaciones_RRHH_Prestaciones", New Global.System.Data.DataColumn() {Me.tableRRHH_Prestaciones.IdPrestacionColumn}, New Global.System.Data.DataColumn() {Me.tableRRHH_NominaPrestaciones.IdPrestacionColumn}, false)
        Me.Relations.Add(Me.relationFK_RRHH_NominaPrestaciones_RRHH_Prestaciones)
        Me.relationFK_RRHH_NominaDetalle_RRHH_EMPLEADOS = New Global.System.Data.DataRelation("FK_RRHH_NominaDetalle_RRHH_EMPLEADOS", New Global.System.Data.DataColumn() {Me.tableRRHH_EMPLEADOS.IdEmpleadoColumn}, New Global.System.Data.DataColumn() {Me.tableRRHH_NominaDetalle.IdEmpleadoColumn}, false)
        Me.Relations.Add(Me.relationFK_RRHH_NominaDetalle_RRHH_EMPLEADOS)
        Me.relationFK_RRHH_NominaPrestaciones_RRHH_Prestamos = New Global.System.Data.DataRelation("FK_RRHH_NominaPrestaciones_RRHH_Prestamos", New Global.System.Data.DataColumn() {Me.tableRRHH_Prestamos.IdPrestamoColumn}, New Global.System.Data.DataColumn() {Me.tableRRHH_NominaPrestaciones.IdPrestamoColumn}, false)
        Me.Relations.Add(Me.relationFK_RRHH_NominaPrestaciones_RRHH_Prestamos)
        Me.relationFK_RRHH_TablasImpuestos_RRHH_Jornadas = New Global.System.Data.DataRelation("FK_RRHH_TablasImpuestos_RRHH_Jornadas", New Global.System.Data.DataColumn() {Me.tableRRHH_Jornadas.IdJornadaColumn}, New Global.System.Data.DataColumn() {Me.tableRRHH_TablasImpuestos.IdJornadaColumn}, false)
        Me.Relations.Add(Me.relationFK_RRHH_TablasImpuestos_RRHH_Jornadas)
        Me.relationFK_RRHH_Nominas_RRHH_Jornadas1 = New Global.System.Data.DataRelation("FK_RRHH_Nominas_RRHH_Jornadas1", New Global.System.Data.DataColumn() {Me.tableRRHH_NominaInfo.JornadaColumn}, New Global.System.Data.DataColumn() {Me.tableRRHH_Nominas.IdJornadaNominaColumn}, false)
        Me.Relations.Add(Me.relationFK_RRHH_Nominas_RRHH_Jornadas1)
        Me.relationFK_RRHH_TablasImpuestos_RRHH_Jornadas1 = New Global.System.Data.DataRelation("FK_RRHH_TablasImpuestos_RRHH_Jornadas1", New Global.System.Data.DataColumn() {Me.tableRRHH_NominaInfo.JornadaColumn}, New Global.System.Data.DataColumn() {Me.tableRRHH_TablasImpuestos.IdJornadaColumn}, false)
        Me.Relations.Add(Me.relationFK_RRHH_TablasImpuestos_RRHH_Jornadas1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeNominaDetalle() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeNominaInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeNominaPrestaciones() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeNominas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeEmpresas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeJornadas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeAreas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeRegistrosPatronales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSalariosMinimos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePuestos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSucursales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePrestaciones() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeEmpleados() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePrestamos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeEmpleadosEnPlantilla() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTablasImpuestos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBancos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub OnTablesCollectionChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As EmployeesDataSet = New EmployeesDataSet()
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
