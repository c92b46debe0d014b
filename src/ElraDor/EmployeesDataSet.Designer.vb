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
                Me.tableRRHH_EMPLEADOS.InitVars
            End If
        End If
        Me.tableRRHH_Prestamos = CType(MyBase.Tables("RRHH_Prestamos"),RRHH_PrestamosDataTable)
        If (upgrade = true) Then
            If (Not (Me.tableRRHH_Prestamos) Is Nothing) Then
                Me.tableRRHH_Prestamos.InitVars
            End If
        End If
        Me.tableEmpleadosEnPlantilla = CType(MyBase.Tables("EmpleadosEnPlantilla"),EmpleadosEnPlantillaDataTable)
        If (upgrade = true) Then
            If (Not (Me.tableEmpleadosEnPlantilla) Is Nothing) Then
                Me.tableEmpleadosEnPlantilla.InitVars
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
    
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    Public ReadOnly Property NominaDetalle() As RRHH_NominaDetalleDataTable
        Get
            Return Me.tableRRHH_NominaDetalle
        End Get
    End Property
    
    Public ReadOnly Property NominaInfo() As RRHH_NominaInfoDataTable
        Get
            Return Me.tableRRHH_NominaInfo
        End Get
    End Property
    
    Public ReadOnly Property NominaPrestaciones() As RRHH_NominaPrestacionesDataTable
        Get
            Return Me.tableRRHH_NominaPrestaciones
        End Get
    End Property
    
    Public ReadOnly Property Nominas() As RRHH_NominasDataTable
        Get
            Return Me.tableRRHH_Nominas
        End Get
    End Property
    
    Public ReadOnly Property Empresas() As EmpresasDataTable
        Get
            Return Me.tableEmpresas
        End Get
    End Property
    
    Public ReadOnly Property Jornadas() As RRHH_JornadasDataTable
        Get
            Return Me.tableRRHH_Jornadas
        End Get
    End Property
    
    Public ReadOnly Property Areas() As AreasDataTable
        Get
            Return Me.tableAreas
        End Get
    End Property
    
    Public ReadOnly Property RegistrosPatronales() As RRHH_RegistrosPatronalesDataTable
        Get
            Return Me.tableRRHH_RegistrosPatronales
        End Get
    End Property
    
    Public ReadOnly Property SalariosMinimos() As RRHH_SalariosMinimosDataTable
        Get
            Return Me.tableRRHH_SalariosMinimos
        End Get
    End Property
    
    Public ReadOnly Property Puestos() As RRHH_PuestosDataTable
        Get
            Return Me.tableRRHH_Puestos
        End Get
    End Property
    
    Public ReadOnly Property Sucursales() As SucursalesDataTable
        Get
            Return Me.tableSucursales
        End Get
    End Property
    
    Public ReadOnly Property Prestaciones() As RRHH_PrestacionesDataTable
        Get
            Return Me.tableRRHH_Prestaciones
        End Get
    End Property
    
    Public ReadOnly Property RRHHEmpleados() As RRHH_EMPLEADOSDataTable
        Get
            Return Me.tableRRHH_EMPLEADOS
        End Get
    End Property
    
    Public ReadOnly Property Prestamos() As RRHH_PrestamosDataTable
        Get
            Return Me.tableRRHH_Prestamos
        End Get
    End Property
    
    Public ReadOnly Property EmpleadosEnPlantilla() As EmpleadosEnPlantillaDataTable
        Get
            Return Me.tableEmpleadosEnPlantilla
        End Get
    End Property
    
    Public ReadOnly Property RRHHTablasImpuestos() As RRHH_TablasImpuestosDataTable
        Get
            Return Me.tableRRHH_TablasImpuestos
        End Get
    End Property
    
    Public ReadOnly Property Bancos() As BancosDataTable
        Get
            Return Me.tableBancos
        End Get
    End Property
    
    
    Partial Public Class RRHH_NominaDetalleDataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "RRHH_NominaDetalle"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDNominaDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDNominaDetalle
            End Get
        End Property
        
        Public ReadOnly Property IDEmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDEmpleado
            End Get
        End Property
        
        Public ReadOnly Property ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivo
            End Get
        End Property
        
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        Public ReadOnly Property IDDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDDocumento
            End Get
        End Property
        
        Public ReadOnly Property IDNominaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDNomina
            End Get
        End Property
        
        Public ReadOnly Property NombreCompletoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreCompleto
            End Get
        End Property
        
        Public ReadOnly Property SDINominaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDINomina
            End Get
        End Property
        
        Public ReadOnly Property SDIBimiestreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDIBimiestre
            End Get
        End Property
        
        Public ReadOnly Property SDIMensualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDIMensual
            End Get
        End Property
        
        Public ReadOnly Property U_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_ID
            End Get
        End Property
        
        Public ReadOnly Property ISRCorrespondidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISRCorrespondido
            End Get
        End Property
        
        Public ReadOnly Property ISRRetenidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISRRetenido
            End Get
        End Property
        
        Public ReadOnly Property SubsidioCorrespondidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubsidioCorrespondido
            End Get
        End Property
        
        Public ReadOnly Property SubsidioOtorgadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubsidioOtorgado
            End Get
        End Property
        
        Public ReadOnly Property ISR_LimInfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISR_LimInf
            End Get
        End Property
        
        Public ReadOnly Property ISR_PorcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISR_Porc
            End Get
        End Property
        
        Public ReadOnly Property ISR_CuotaFijaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISR_CuotaFija
            End Get
        End Property
        
        Public ReadOnly Property ISR_LimInf2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnISR_LimInf2
            End Get
        End Property
        
        Public ReadOnly Property ISR_Porc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnISR_Porc2
            End Get
        End Property
        
        Public ReadOnly Property ISR_CuotaFija2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnISR_CuotaFija2
            End Get
        End Property
        
        Public ReadOnly Property IMSS_RetenidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMSS_Retenido
            End Get
        End Property
        
        Public ReadOnly Property IMSS_FactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMSS_Factor
            End Get
        End Property
        
        Public ReadOnly Property SUB_LinInfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUB_LinInf
            End Get
        End Property
        
        Public ReadOnly Property BajaDefinitivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBajaDefinitiva
            End Get
        End Property
        
        Public ReadOnly Property ISR_Sueldo142Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnISR_Sueldo142
            End Get
        End Property
        
        Public ReadOnly Property IMSSBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMSSBase
            End Get
        End Property
        
        Public ReadOnly Property ISRBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISRBase
            End Get
        End Property
        
        Public ReadOnly Property CertificadoEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertificadoEmisor
            End Get
        End Property
        
        Public ReadOnly Property CertificadoSATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertificadoSAT
            End Get
        End Property
        
        Public ReadOnly Property FechaTimbradoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaTimbrado
            End Get
        End Property
        
        Public ReadOnly Property SelloEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelloEmisor
            End Get
        End Property
        
        Public ReadOnly Property SelloSATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelloSAT
            End Get
        End Property
        
        Public ReadOnly Property CadenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena
            End Get
        End Property
        
        Public ReadOnly Property UUIDSATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUUIDSAT
            End Get
        End Property
        
        Public ReadOnly Property FechaCanceladoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaCancelado
            End Get
        End Property
        
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property
        
        Public ReadOnly Property FolioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolio
            End Get
        End Property
        
        Public ReadOnly Property CanceladoIDUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanceladoIDUser
            End Get
        End Property
        
        Public ReadOnly Property XMLFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXMLFile
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As NominaDetalleRow
            Get
                Return CType(Me.Rows(index),NominaDetalleRow)
            End Get
        End Property
    End Class
    
    Public Delegate Sub NominaDetalleRowChangeEventHandler(ByVal sender As Object, ByVal e As NominaDetalleRowChangeEvent)
    
    Public NotInheritable Class NominaDetalleRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As NominaDetalleRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As NominaDetalleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As NominaDetalleRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class RRHH_NominaInfoDataTable
        
        Private columnrle_requiere_auxalim As Global.System.Data.DataColumn
        
        Private columnrle_cta_nomina_affected As Global.System.Data.DataColumn
        
        Private columnrle_porcent_aux_alimento As Global.System.Data.DataColumn
        
        Private columnrle_cta_auxalim_debit As Global.System.Data.DataColumn
        
        Private columnrle_cta_auxalim_credit As Global.System.Data.DataColumn
        
        Private columnrle_jornada_basica As Global.System.Data.DataColumn
        
        Private columnrle_fecha_vig_costxemp As Global.System.Data.DataColumn
        
        Private columnrle_fecha_anulacion As Global.System.Data.DataColumn
        
        Private columnrle_usuario_anula As Global.System.Data.DataColumn
        
        Private columnrle_jornada_part_hora As Global.System.Data.DataColumn
        
        Private columnrle_difcambio_salario As Global.System.Data.DataColumn
        
        Private columnrle_pension_ingreso As Global.System.Data.DataColumn
        
        Private columnrle_retiro_ingreso As Global.System.Data.DataColumn
        
        Private columnrle_patrocinado As Global.System.Data.DataColumn
        
        Private columnrle_salario_base_oblig As Global.System.Data.DataColumn
        
        Private columnrle_fecha_no_cesantias As Global.System.Data.DataColumn
        
        Private columnrle_no_cesantias_firstmonth As Global.System.Data.DataColumn
        
        Private columnrle_concepto_salario_date As Global.System.Data.DataColumn
        
        Private columnrle_lugar_cumple_recargo As Global.System.Data.DataColumn
        
        Private columnrle_permitidos_hecurposfact As Global.System.Data.DataColumn
        
        Private columnJornada As Global.System.Data.DataColumn
        
        Private columnSalarioMinimo As Global.System.Data.DataColumn
        
        Private columnIdRegistroPatronal As Global.System.Data.DataColumn
        
        Public ReadOnly Property IDNominaInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDNominaInfo
            End Get
        End Property
        
        Public ReadOnly Property IDNominaDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDNominaDetalle
            End Get
        End Property
        
        Public ReadOnly Property AreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea
            End Get
        End Property
        
        Public ReadOnly Property ZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZona
            End Get
        End Property
        
        Public ReadOnly Property NumSucColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumSuc
            End Get
        End Property
        
        Public ReadOnly Property SalarioDiarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalarioDiario
            End Get
        End Property
        
        Public ReadOnly Property CuentaBancariaTransferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuentaBancariaTransfer
            End Get
        End Property
        
        Public ReadOnly Property HorasDiariasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHorasDiarias
            End Get
        End Property
        
        Public ReadOnly Property RegistroPatronalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistroPatronal
            End Get
        End Property
        
        Public ReadOnly Property DiasJornadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasJornada
            End Get
        End Property
        
        Public ReadOnly Property AplicaSubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicaSub
            End Get
        End Property
        
        Public ReadOnly Property Categoria1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategoria1
            End Get
        End Property
        
        Public ReadOnly Property Categoria2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategoria2
            End Get
        End Property
        
        Public ReadOnly Property FaltasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaltas
            End Get
        End Property
        
        Public ReadOnly Property IncapcidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncapcidades
            End Get
        End Property
        
        Public ReadOnly Property TotalISRGravadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalISRGravado
            End Get
        End Property
        
        Public ReadOnly Property TotalISRExentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalISRExento
            End Get
        End Property
        
        Public ReadOnly Property TotalIMSSGravadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalIMSSGravado
            End Get
        End Property
        
        Public ReadOnly Property TotalIMSSExentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalIMSSExento
            End Get
        End Property
        
        Public ReadOnly Property TotalDeduccionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalDeducciones
            End Get
        End Property
        
        Public ReadOnly Property AplicarRetencionISRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicarRetencionISR
            End Get
        End Property
        
        Public ReadOnly Property IDPuestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDPuesto
            End Get
        End Property
        
        Public ReadOnly Property SalarioHoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalarioHora
            End Get
        End Property
        
        Public ReadOnly Property U_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_ID
            End Get
        End Property
        
        Public ReadOnly Property TipoIncapacidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoIncapacidad
            End Get
        End Property
        
        Public ReadOnly Property SalarioZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalarioZona
            End Get
        End Property
        
        Public ReadOnly Property TipoPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoPago
            End Get
        End Property
        
        Public ReadOnly Property IDJornadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDJornada
            End Get
        End Property
        
        Public ReadOnly Property BancoPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancoPago
            End Get
        End Property
        
        Public ReadOnly Property EstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado
            End Get
        End Property
        
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        Public ReadOnly Property TipoJornadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoJornada
            End Get
        End Property
        
        Public ReadOnly Property TipoRegimenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoRegimen
            End Get
        End Property
        
        Public ReadOnly Property TipoContratoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoContrato
            End Get
        End Property
        
        Public ReadOnly Property NumeroContratoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroContrato
            End Get
        End Property
        
        Public ReadOnly Property BloqueadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueado
            End Get
        End Property
        
        Public ReadOnly Property MetodoPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetodoPago
            End Get
        End Property
        
        Public ReadOnly Property DomingosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDomingos
            End Get
        End Property
        
        Public ReadOnly Property UUIDSATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUUIDSAT
            End Get
        End Property
        
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property
        
        Public ReadOnly Property FolioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolio
            End Get
        End Property
        
        Public ReadOnly Property FechaTimbradoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaTimbrado
            End Get
        End Property
        
        Public ReadOnly Property FechaCanceladoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaCancelado
            End Get
        End Property
        
        Public ReadOnly Property DataInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataInfo
            End Get
        End Property
        
        Public ReadOnly Property ISRRetenidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISRRetenido
            End Get
        End Property
        
        Public ReadOnly Property SubsidioOtorgadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubsidioOtorgado
            End Get
        End Property
        
        Public ReadOnly Property ISRCorrespondidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISRCorrespondido
            End Get
        End Property
        
        Public ReadOnly Property SubsidioCorrespondidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubsidioCorrespondido
            End Get
        End Property
        
        Public ReadOnly Property IMSS_RetenidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMSS_Retenido
            End Get
        End Property
        
        Public ReadOnly Property IDJornada1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDJornada1
            End Get
        End Property
        
        Public ReadOnly Property DesdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesde
            End Get
        End Property
        
        Public ReadOnly Property HastaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasta
            End Get
        End Property
        
        Public ReadOnly Property NombreJornadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreJornada
            End Get
        End Property
        
        Public ReadOnly Property Jornada_DiasJornadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJornada_DiasJornada
            End Get
        End Property
        
        Public ReadOnly Property Jornada_DiasTrabajablesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJornada_DiasTrabajables
            End Get
        End Property
        
        Public ReadOnly Property rle_requiere_auxalimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrle_requiere_auxalim
            End Get
        End Property
        
        Public ReadOnly Property rle_cta_nomina_affectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrle_cta_nomina_affected
            End Get
        End Property
        
        Public ReadOnly Property rle_porcent_aux_alimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrle_porcent_aux_alimento
            End Get
        End Property
        
        Public ReadOnly Property rle_cta_auxalim_debitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrle_cta_auxalim_debit
            End Get
        End Property
        
        Public ReadOnly Property rle_cta_auxalim_creditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrle_cta_auxalim_credit
            End Get
        End Property
        
        Public ReadOnly Property rle_jornada_basicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrle_jornada_basica
            End Get
        End Property
        
        Public ReadOnly Property rle_fecha_vig_costxempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrle_fecha_vig_costxemp
            End Get
        End Property
        
        Public ReadOnly Property rle_fecha_anulacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrle_fecha_anulacion
            End Get
        End Property
        
        Public ReadOnly Property rle_usuario_anulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrle_usuario_anula
            End Get
        End Property
        
        Public ReadOnly Property rle_jornada_part_horaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrle_jornada_part_hora
            End Get
        End Property
        
        Public ReadOnly Property rle_difcambio_salarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrle_difcambio_salario
            End Get
        End Property
        
        Public ReadOnly Property rle_pension_ingresoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrle_pension_ingreso
            End Get
        End Property
        
        Public ReadOnly Property rle_retiro_ingresoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrle_retiro_ingreso
            End Get
        End Property
        
        Public ReadOnly Property rle_patrocinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrle_patrocinado
            End Get
        End Property
        
        Public ReadOnly Property rle_salario_base_obligColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrle_salario_base_oblig
            End Get
        End Property
        
        Public ReadOnly Property rle_fecha_no_cesantiasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrle_fecha_no_cesantias
            End Get
        End Property
        
        Public ReadOnly Property rle_no_cesantias_firstmonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrle_no_cesantias_firstmonth
            End Get
        End Property
        
        Public ReadOnly Property rle_concepto_salario_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrle_concepto_salario_date
            End Get
        End Property
        
        Public ReadOnly Property rle_lugar_cumple_recargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrle_lugar_cumple_recargo
            End Get
        End Property
        
        Public ReadOnly Property rle_permitidos_hecurposfactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrle_permitidos_hecurposfact
            End Get
        End Property
        
        Public ReadOnly Property JornadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJornada
            End Get
        End Property
        
        Public ReadOnly Property SalarioMinimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalarioMinimo
            End Get
        End Property
        
        Public ReadOnly Property IdRegistroPatronalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdRegistroPatronal
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As NominaInfoRow
            Get
                Return CType(Me.Rows(index),NominaInfoRow)
            End Get
        End Property
        
        'Columns that NominaInfoRow reads beyond those of InitClass.
        Private Sub InitRowColumns()
            Me.columnrle_requiere_auxalim = New Global.System.Data.DataColumn("rle_requiere_auxalim", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrle_requiere_auxalim)
            Me.columnrle_cta_nomina_affected = New Global.System.Data.DataColumn("rle_cta_nomina_affected", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrle_cta_nomina_affected)
            Me.columnrle_porcent_aux_alimento = New Global.System.Data.DataColumn("rle_porcent_aux_alimento", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrle_porcent_aux_alimento)
            Me.columnrle_cta_auxalim_debit = New Global.System.Data.DataColumn("rle_cta_auxalim_debit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrle_cta_auxalim_debit)
            Me.columnrle_cta_auxalim_credit = New Global.System.Data.DataColumn("rle_cta_auxalim_credit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrle_cta_auxalim_credit)
            Me.columnrle_jornada_basica = New Global.System.Data.DataColumn("rle_jornada_basica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrle_jornada_basica)
            Me.columnrle_fecha_vig_costxemp = New Global.System.Data.DataColumn("rle_fecha_vig_costxemp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrle_fecha_vig_costxemp)
            Me.columnrle_fecha_anulacion = New Global.System.Data.DataColumn("rle_fecha_anulacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrle_fecha_anulacion)
            Me.columnrle_usuario_anula = New Global.System.Data.DataColumn("rle_usuario_anula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrle_usuario_anula)
            Me.columnrle_jornada_part_hora = New Global.System.Data.DataColumn("rle_jornada_part_hora", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrle_jornada_part_hora)
            Me.columnrle_difcambio_salario = New Global.System.Data.DataColumn("rle_difcambio_salario", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrle_difcambio_salario)
            Me.columnrle_pension_ingreso = New Global.System.Data.DataColumn("rle_pension_ingreso", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrle_pension_ingreso)
            Me.columnrle_retiro_ingreso = New Global.System.Data.DataColumn("rle_retiro_ingreso", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrle_retiro_ingreso)
            Me.columnrle_patrocinado = New Global.System.Data.DataColumn("rle_patrocinado", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrle_patrocinado)
            Me.columnrle_salario_base_oblig = New Global.System.Data.DataColumn("rle_salario_base_oblig", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrle_salario_base_oblig)
            Me.columnrle_fecha_no_cesantias = New Global.System.Data.DataColumn("rle_fecha_no_cesantias", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrle_fecha_no_cesantias)
            Me.columnrle_no_cesantias_firstmonth = New Global.System.Data.DataColumn("rle_no_cesantias_firstmonth", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrle_no_cesantias_firstmonth)
            Me.columnrle_concepto_salario_date = New Global.System.Data.DataColumn("rle_concepto_salario_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrle_concepto_salario_date)
            Me.columnrle_lugar_cumple_recargo = New Global.System.Data.DataColumn("rle_lugar_cumple_recargo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrle_lugar_cumple_recargo)
            Me.columnrle_permitidos_hecurposfact = New Global.System.Data.DataColumn("rle_permitidos_hecurposfact", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrle_permitidos_hecurposfact)
            Me.columnJornada = New Global.System.Data.DataColumn("Jornada", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJornada)
            Me.columnSalarioMinimo = New Global.System.Data.DataColumn("SalarioMinimo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalarioMinimo)
            Me.columnIdRegistroPatronal = New Global.System.Data.DataColumn("IdRegistroPatronal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdRegistroPatronal)
        End Sub
    End Class
    
    Public Delegate Sub NominaInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As NominaInfoRowChangeEvent)
    
    Public NotInheritable Class NominaInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As NominaInfoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As NominaInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As NominaInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public NotInheritable Class NominaInfoRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._infoTable = CType(Me.Table,RRHH_NominaInfoDataTable)
        End Sub
    End Class
    
    Partial Public Class RRHH_NominaPrestacionesDataTable
        
        Private columnIDNominaPrestaciones As Global.System.Data.DataColumn
        
        Private columnIDNominaInfo As Global.System.Data.DataColumn
        
        Private columnIDPrestacion As Global.System.Data.DataColumn
        
        Private columnISRGravado As Global.System.Data.DataColumn
        
        Private columnISRExento As Global.System.Data.DataColumn
        
        Private columnIMSSGravado As Global.System.Data.DataColumn
        
        Private columnIMSSExento As Global.System.Data.DataColumn
        
        Private columnImporte As Global.System.Data.DataColumn
        
        Private columnIDPrestamo As Global.System.Data.DataColumn
        
        Private columnDeducciones As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnConceptoAdic As Global.System.Data.DataColumn
        
        Private columnU_ID As Global.System.Data.DataColumn
        
        Private columnCreatedBy As Global.System.Data.DataColumn
        
        Private columnCreatedTime As Global.System.Data.DataColumn
        
        Private columnModifiedTime As Global.System.Data.DataColumn
        
        Private columnPartidaPresupuestal As Global.System.Data.DataColumn
        
        Private columnClass1 As Global.System.Data.DataColumn
        
        Private columnIntegracionIMSS As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnSAT_HorasExtras_Dias As Global.System.Data.DataColumn
        
        Private columnSAT_HorasExtras_TipoHoras As Global.System.Data.DataColumn
        
        Private columnSAT_HorasExtras_Horas As Global.System.Data.DataColumn
        
        Private columnSAT_HorasExtras_Importe As Global.System.Data.DataColumn
        
        Private columnSAT_HorasExtras_Dias3 As Global.System.Data.DataColumn
        
        Private columnSAT_HorasExtras_TipoHoras3 As Global.System.Data.DataColumn
        
        Private columnSAT_HorasExtras_Horas3 As Global.System.Data.DataColumn
        
        Private columnSAT_HorasExtras_Importe3 As Global.System.Data.DataColumn
        
        Private columnSAT_SaldoAFavor As Global.System.Data.DataColumn
        
        Private columnSAT_SaldoAFavorAño As Global.System.Data.DataColumn
        
        Private columnSAT_SaldoAFavorRemanente As Global.System.Data.DataColumn
        
        Private columnIdNominaDetalle As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "RRHH_NominaPrestaciones"
            Me.BeginInit
            Me.InitClass
            Me.InitRowColumns
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDNominaPrestacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDNominaPrestaciones
            End Get
        End Property
        
        Public ReadOnly Property IDNominaInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDNominaInfo
            End Get
        End Property
        
        Public ReadOnly Property IDPrestacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDPrestacion
            End Get
        End Property
        
        Public ReadOnly Property ISRGravadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISRGravado
            End Get
        End Property
        
        Public ReadOnly Property ISRExentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISRExento
            End Get
        End Property
        
        Public ReadOnly Property IMSSGravadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMSSGravado
            End Get
        End Property
        
        Public ReadOnly Property IMSSExentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMSSExento
            End Get
        End Property
        
        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property
        
        Public ReadOnly Property IDPrestamoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDPrestamo
            End Get
        End Property
        
        Public ReadOnly Property DeduccionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeducciones
            End Get
        End Property
        
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        Public ReadOnly Property ConceptoAdicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConceptoAdic
            End Get
        End Property
        
        Public ReadOnly Property U_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU_ID
            End Get
        End Property
        
        Public ReadOnly Property CreatedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedBy
            End Get
        End Property
        
        Public ReadOnly Property CreatedTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedTime
            End Get
        End Property
        
        Public ReadOnly Property ModifiedTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifiedTime
            End Get
        End Property
        
        Public ReadOnly Property PartidaPresupuestalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartidaPresupuestal
            End Get
        End Property
        
        Public ReadOnly Property Class1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClass1
            End Get
        End Property
        
        Public ReadOnly Property IntegracionIMSSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntegracionIMSS
            End Get
        End Property
        
        Public ReadOnly Property EstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado
            End Get
        End Property
        
        Public ReadOnly Property SAT_HorasExtras_DiasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAT_HorasExtras_Dias
            End Get
        End Property
        
        Public ReadOnly Property SAT_HorasExtras_TipoHorasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAT_HorasExtras_TipoHoras
            End Get
        End Property
        
        Public ReadOnly Property SAT_HorasExtras_HorasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAT_HorasExtras_Horas
            End Get
        End Property
        
        Public ReadOnly Property SAT_HorasExtras_ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAT_HorasExtras_Importe
            End Get
        End Property
        
        Public ReadOnly Property SAT_HorasExtras_Dias3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAT_HorasExtras_Dias3
            End Get
        End Property
        
        Public ReadOnly Property SAT_HorasExtras_TipoHoras3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAT_HorasExtras_TipoHoras3
            End Get
        End Property
        
        Public ReadOnly Property SAT_HorasExtras_Horas3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAT_HorasExtras_Horas3
            End Get
        End Property
        
        Public ReadOnly Property SAT_HorasExtras_Importe3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAT_HorasExtras_Importe3
            End Get
        End Property
        
        Public ReadOnly Property SAT_SaldoAFavorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAT_SaldoAFavor
            End Get
        End Property
        
        Public ReadOnly Property SAT_SaldoAFavorAñoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAT_SaldoAFavorAño
            End Get
        End Property
        
        Public ReadOnly Property SAT_SaldoAFavorRemanenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAT_SaldoAFavorRemanente
            End Get
        End Property
        
        Public ReadOnly Property IdNominaDetalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdNominaDetalle
            End Get
        End Property
        
        'The key column that the relation to RRHH_NominaInfo names.
        Private Sub InitRowColumns()
            Me.columnIdNominaDetalle = New Global.System.Data.DataColumn("IdNominaDetalle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdNominaDetalle)
        End Sub
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As NominaPrestacionesRow
            Get
                Return CType(Me.Rows(index),NominaPrestacionesRow)
            End Get
        End Property
        
        Public Event RRHH_NominaPrestacionesRowChanging As RRHH_NominaPrestacionesRowChangeEventHandler
        
        Public Event RRHH_NominaPrestacionesRowChanged As RRHH_NominaPrestacionesRowChangeEventHandler
        
        Public Event RRHH_NominaPrestacionesRowDeleting As RRHH_NominaPrestacionesRowChangeEventHandler
        
        Public Event RRHH_NominaPrestacionesRowDeleted As RRHH_NominaPrestacionesRowChangeEventHandler
    End Class
    
    Public Delegate Sub RRHH_NominaPrestacionesRowChangeEventHandler(ByVal sender As Object, ByVal e As RRHH_NominaPrestacionesRowChangeEvent)
    
    Public NotInheritable Class RRHH_NominaPrestacionesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As NominaPrestacionesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As NominaPrestacionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As NominaPrestacionesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class RRHH_NominasDataTable
        
        Private columnIdJornadaNomina As Global.System.Data.DataColumn
        
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        Public ReadOnly Property EP_OrigenRecursoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEP_OrigenRecurso
            End Get
        End Property
        
        Public ReadOnly Property EP_MontoMixtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEP_MontoMixto
            End Get
        End Property
        
        Public ReadOnly Property AjustarSubsidioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAjustarSubsidio
            End Get
        End Property
        
        Public ReadOnly Property IdJornadaNominaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdJornadaNomina
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As RRHH_NominasRow
            Get
                Return CType(Me.Rows(index),RRHH_NominasRow)
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnIDNomina = MyBase.Columns("IDNomina")
            Me.columnNumSuc = MyBase.Columns("NumSuc")
            Me.columnDesde = MyBase.Columns("Desde")
            Me.columnHasta = MyBase.Columns("Hasta")
            Me.columnIDJornada = MyBase.Columns("IDJornada")
            Me.columnTipoMovimiento = MyBase.Columns("TipoMovimiento")
            Me.columnNomina = MyBase.Columns("Nomina")
            Me.columnReferenciaNomina = MyBase.Columns("ReferenciaNomina")
            Me.columnBloqueada = MyBase.Columns("Bloqueada")
            Me.columnValidada = MyBase.Columns("Validada")
            Me.columnAutorizada = MyBase.Columns("Autorizada")
            Me.columnAutorizadaPor = MyBase.Columns("AutorizadaPor")
            Me.columnFechaDispersion = MyBase.Columns("FechaDispersion")
            Me.columnIDEmpresa = MyBase.Columns("IDEmpresa")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnEP_OrigenRecurso = MyBase.Columns("EP_OrigenRecurso")
            Me.columnEP_MontoMixto = MyBase.Columns("EP_MontoMixto")
            Me.columnAjustarSubsidio = MyBase.Columns("AjustarSubsidio")
            Me.columnIdJornadaNomina = MyBase.Columns("IdJornadaNomina")
        End Sub
        
        Private Sub InitClass()
            Me.columnIDNomina = New Global.System.Data.DataColumn("IDNomina", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDNomina)
            Me.columnNumSuc = New Global.System.Data.DataColumn("NumSuc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumSuc)
            Me.columnDesde = New Global.System.Data.DataColumn("Desde", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesde)
            Me.columnHasta = New Global.System.Data.DataColumn("Hasta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasta)
            Me.columnIDJornada = New Global.System.Data.DataColumn("IDJornada", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDJornada)
            Me.columnTipoMovimiento = New Global.System.Data.DataColumn("TipoMovimiento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoMovimiento)
            Me.columnNomina = New Global.System.Data.DataColumn("Nomina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomina)
            Me.columnReferenciaNomina = New Global.System.Data.DataColumn("ReferenciaNomina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenciaNomina)
            Me.columnBloqueada = New Global.System.Data.DataColumn("Bloqueada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueada)
            Me.columnValidada = New Global.System.Data.DataColumn("Validada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidada)
            Me.columnAutorizada = New Global.System.Data.DataColumn("Autorizada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutorizada)
            Me.columnAutorizadaPor = New Global.System.Data.DataColumn("AutorizadaPor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutorizadaPor)
            Me.columnFechaDispersion = New Global.System.Data.DataColumn("FechaDispersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaDispersion)
            Me.columnIDEmpresa = New Global.System.Data.DataColumn("IDEmpresa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDEmpresa)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnEP_OrigenRecurso = New Global.System.Data.DataColumn("EP_OrigenRecurso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEP_OrigenRecurso)
            Me.columnEP_MontoMixto = New Global.System.Data.DataColumn("EP_MontoMixto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEP_MontoMixto)
            Me.columnAjustarSubsidio = New Global.System.Data.DataColumn("AjustarSubsidio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAjustarSubsidio)
            Me.columnIdJornadaNomina = New Global.System.Data.DataColumn("IdJornadaNomina", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdJornadaNomina)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RRHH_NominasRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RRHH_NominasRow)
        End Function
    End Class
    
    Public Delegate Sub RRHH_NominasRowChangeEventHandler(ByVal sender As Object, ByVal e As RRHH_NominasRowChangeEvent)
    
    Public NotInheritable Class RRHH_NominasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RRHH_NominasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As RRHH_NominasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As RRHH_NominasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public NotInheritable Class RRHH_NominasRow
        Inherits Global.System.Data.DataRow
        
        Private tableRRHH_Nominas As RRHH_NominasDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRRHH_Nominas = CType(Me.Table,RRHH_NominasDataTable)
        End Sub
    End Class
    
    Partial Public Class RRHH_PrestacionesDataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "RRHH_Prestaciones"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDPrestacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDPrestacion
            End Get
        End Property
        
        Public ReadOnly Property NombrePrestacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombrePrestacion
            End Get
        End Property
        
        Public ReadOnly Property ExentaISRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExentaISR
            End Get
        End Property
        
        Public ReadOnly Property ExentaIMSSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExentaIMSS
            End Get
        End Property
        
        Public ReadOnly Property DeduccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeduccion
            End Get
        End Property
        
        Public ReadOnly Property VB_Code_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVB_Code_Cliente
            End Get
        End Property
        
        Public ReadOnly Property VB_Code_ServidorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVB_Code_Servidor
            End Get
        End Property
        
        Public ReadOnly Property IntegraSalarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntegraSalario
            End Get
        End Property
        
        Public ReadOnly Property ClassSistemaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClassSistema
            End Get
        End Property
        
        Public ReadOnly Property MostrarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMostrar
            End Get
        End Property
        
        Public ReadOnly Property IDEmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDEmpresa
            End Get
        End Property
        
        Public ReadOnly Property PrestacionBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrestacionBase
            End Get
        End Property
        
        Public ReadOnly Property SQL_QueryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSQL_Query
            End Get
        End Property
        
        Public ReadOnly Property NombreCortoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreCorto
            End Get
        End Property
        
        Public ReadOnly Property PartidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartida
            End Get
        End Property
        
        Public ReadOnly Property SubcuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubcuenta
            End Get
        End Property
        
        Public ReadOnly Property Clasificacion1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClasificacion1
            End Get
        End Property
        
        Public ReadOnly Property Clasificacion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClasificacion2
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As BenefitRow
            Get
                Return CType(Me.Rows(index),BenefitRow)
            End Get
        End Property
        
        Public Event RRHH_PrestacionesRowChanging As RRHH_PrestacionesRowChangeEventHandler
        
        Public Event RRHH_PrestacionesRowChanged As RRHH_PrestacionesRowChangeEventHandler
        
        Public Event RRHH_PrestacionesRowDeleting As RRHH_PrestacionesRowChangeEventHandler
        
        Public Event RRHH_PrestacionesRowDeleted As RRHH_PrestacionesRowChangeEventHandler
    End Class
    
    Public Delegate Sub RRHH_PrestacionesRowChangeEventHandler(ByVal sender As Object, ByVal e As RRHH_PrestacionesRowChangeEvent)
    
    Public NotInheritable Class RRHH_PrestacionesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As BenefitRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As BenefitRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As BenefitRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class RRHH_EMPLEADOSDataTable
        
        Private columnIDEmpleado As Global.System.Data.DataColumn
        
        Private columnNumero As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnApellidoPaterno As Global.System.Data.DataColumn
        
        Private columnApellidoMaterno As Global.System.Data.DataColumn
        
        Private columnDomicilio As Global.System.Data.DataColumn
        
        Private columnColonia As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnCodigoPostal As Global.System.Data.DataColumn
        
        Private columnRFC As Global.System.Data.DataColumn
        
        Private columnIMSS As Global.System.Data.DataColumn
        
        Private columnFechaAlta As Global.System.Data.DataColumn
        
        Private columnFechaBaja As Global.System.Data.DataColumn
        
        Private columnCalculaISRAnual As Global.System.Data.DataColumn
        
        Private columnFechaNacimiento As Global.System.Data.DataColumn
        
        Private columnNumeroContrato As Global.System.Data.DataColumn
        
        Private columnContraseña As Global.System.Data.DataColumn
        
        Private columnCategoria1 As Global.System.Data.DataColumn
        
        Private columnCategoria2 As Global.System.Data.DataColumn
        
        Private columnIDEmpresa As Global.System.Data.DataColumn
        
        Private columnNombreCompleto As Global.System.Data.DataColumn
        
        Private columnCreatedBy As Global.System.Data.DataColumn
        
        Private columnCreatedTime As Global.System.Data.DataColumn
        
        Private columnCURP As Global.System.Data.DataColumn
        
        Private columnAntiguedad As Global.System.Data.DataColumn
        
        Private columnDiasVaciones As Global.System.Data.DataColumn
        
        Private columnPass As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnPais As Global.System.Data.DataColumn
        
        Private columnTelefono1 As Global.System.Data.DataColumn
        
        Private columnTelefono2 As Global.System.Data.DataColumn
        
        Private columnCategoriaPTU As Global.System.Data.DataColumn
        
        Private columnValor1 As Global.System.Data.DataColumn
        
        Private columnValor2 As Global.System.Data.DataColumn
        
        Private columnValor3 As Global.System.Data.DataColumn
        
        Private columnValor4 As Global.System.Data.DataColumn
        
        Private columnValor5 As Global.System.Data.DataColumn
        
        Private columnValor6 As Global.System.Data.DataColumn
        
        Private columnValor7 As Global.System.Data.DataColumn
        
        Private columnValor8 As Global.System.Data.DataColumn
        
        Private columnValor9 As Global.System.Data.DataColumn
        
        Private columnValor10 As Global.System.Data.DataColumn
        
        Private columnNValor1 As Global.System.Data.DataColumn
        
        Private columnNValor2 As Global.System.Data.DataColumn
        
        Private columnNValor3 As Global.System.Data.DataColumn
        
        Private columnNValor4 As Global.System.Data.DataColumn
        
        Private columnNValor5 As Global.System.Data.DataColumn
        
        Private columnNValor6 As Global.System.Data.DataColumn
        
        Private columnNValor7 As Global.System.Data.DataColumn
        
        Private columnNValor8 As Global.System.Data.DataColumn
        
        Private columnNValor9 As Global.System.Data.DataColumn
        
        Private columnNValor10 As Global.System.Data.DataColumn
        
        Private columnBValor1 As Global.System.Data.DataColumn
        
        Private columnBValor2 As Global.System.Data.DataColumn
        
        Private columnBValor3 As Global.System.Data.DataColumn
        
        Private columnBValor4 As Global.System.Data.DataColumn
        
        Private columnBValor5 As Global.System.Data.DataColumn
        
        Private columnBValor6 As Global.System.Data.DataColumn
        
        Private columnBValor7 As Global.System.Data.DataColumn
        
        Private columnBValor8 As Global.System.Data.DataColumn
        
        Private columnBValor9 As Global.System.Data.DataColumn
        
        Private columnBValor10 As Global.System.Data.DataColumn
        
        Private columnViveCon As Global.System.Data.DataColumn
        
        Private columnEstadoCivil As Global.System.Data.DataColumn
        
        Private columnLicenciaManejo As Global.System.Data.DataColumn
        
        Private columnPadeceEnfermedad As Global.System.Data.DataColumn
        
        Private columnEstatura As Global.System.Data.DataColumn
        
        Private columnPeso As Global.System.Data.DataColumn
        
        Private columnPasatiempo As Global.System.Data.DataColumn
        
        Private columnMetaVida As Global.System.Data.DataColumn
        
        Private columnDaso_EstadoSalud As Global.System.Data.DataColumn
        
        Private columnDaso_Deporte As Global.System.Data.DataColumn
        
        Private columnDaso_Club As Global.System.Data.DataColumn
        
        Private columnDaso_Pasatiempo As Global.System.Data.DataColumn
        
        Private columnDaso_Metavida As Global.System.Data.DataColumn
        
        Private columnFam_Padre_Nombre As Global.System.Data.DataColumn
        
        Private columnFam_Padre_Vive As Global.System.Data.DataColumn
        
        Private columnFam_Padre_Ocupacion As Global.System.Data.DataColumn
        
        Private columnFam_Padre_Domicilio As Global.System.Data.DataColumn
        
        Private columnFam_Madre_Nombre As Global.System.Data.DataColumn
        
        Private columnFam_Madre_Vive As Global.System.Data.DataColumn
        
        Private columnFam_Madre_Ocupacion As Global.System.Data.DataColumn
        
        Private columnFam_Madre_Domicilio As Global.System.Data.DataColumn
        
        Private columnFam_Conyuge_Nombre As Global.System.Data.DataColumn
        
        Private columnFam_Conyuge_Vive As Global.System.Data.DataColumn
        
        Private columnFam_Conyuge_Ocupacion As Global.System.Data.DataColumn
        
        Private columnFam_Conyuge_Domicilio As Global.System.Data.DataColumn
        
        Private columnFam_Hijo1_Nombre As Global.System.Data.DataColumn
        
        Private columnFam_Hijo1_Vive As Global.System.Data.DataColumn
        
        Private columnFam_Hijo1_Ocupacion As Global.System.Data.DataColumn
        
        Private columnFam_Hijo1_Domicilio As Global.System.Data.DataColumn
        
        Private columnFam_Hijo2_Nombre As Global.System.Data.DataColumn
        
        Private columnFam_Hijo2_Vive As Global.System.Data.DataColumn
        
        Private columnFam_Hijo2_Ocupacion As Global.System.Data.DataColumn
        
        Private columnFam_Hijo2_Domicilio As Global.System.Data.DataColumn
        
        Private columnAca_Primaria_Escuela As Global.System.Data.DataColumn
        
        Private columnAca_Primaria_Direccion As Global.System.Data.DataColumn
        
        Private columnAca_Primaria_Desde As Global.System.Data.DataColumn
        
        Private columnAca_Primaria_Hasta As Global.System.Data.DataColumn
        
        Private columnAca_Primaria_Documento As Global.System.Data.DataColumn
        
        Private columnAca_Secundaria_Escuela As Global.System.Data.DataColumn
        
        Private columnAca_Secundaria_Direccion As Global.System.Data.DataColumn
        
        Private columnAca_Secundaria_Desde As Global.System.Data.DataColumn
        
        Private columnAca_Secundaria_Hasta As Global.System.Data.DataColumn
        
        Private columnAca_Secundaria_Documento As Global.System.Data.DataColumn
        
        Private columnAca_Preparatoria_Escuela As Global.System.Data.DataColumn
        
        Private columnAca_Preparatoria_Direccion As Global.System.Data.DataColumn
        
        Private columnAca_Preparatoria_Desde As Global.System.Data.DataColumn
        
        Private columnAca_Preparatoria_Hasta As Global.System.Data.DataColumn
        
        Private columnAca_Preparatoria_Documento As Global.System.Data.DataColumn
        
        Private columnAca_Carrera_Escuela As Global.System.Data.DataColumn
        
        Private columnAca_Carrera_Direccion As Global.System.Data.DataColumn
        
        Private columnAca_Carrera_Desde As Global.System.Data.DataColumn
        
        Private columnAca_Carrera_Hasta As Global.System.Data.DataColumn
        
        Private columnAca_Carrera_Documento As Global.System.Data.DataColumn
        
        Private columnAca_Carrera_Titulo As Global.System.Data.DataColumn
        
        Private columnAca_Otro_Escuela As Global.System.Data.DataColumn
        
        Private columnAca_Otro_Direccion As Global.System.Data.DataColumn
        
        Private columnAca_Otro_Desde As Global.System.Data.DataColumn
        
        Private columnAca_Otro_Hasta As Global.System.Data.DataColumn
        
        Private columnAca_Otro_Documento As Global.System.Data.DataColumn
        
        Private columnAca_OtrosEstudios As Global.System.Data.DataColumn
        
        Private columnCono_Idioma As Global.System.Data.DataColumn
        
        Private columnCono_FuncionesOficina As Global.System.Data.DataColumn
        
        Private columnCono_PaquetesComputo As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior1_Tiempo As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior1_Empresa As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior1_Direccion As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior1_Telefono As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior1_Puesto As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior1_Sueldo As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior1_MotivoSeparacion As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior1_Jefe As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior1_PuestoJefe As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior2_Tiempo As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior2_Empresa As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior2_Direccion As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior2_Telefono As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior2_Puesto As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior2_Sueldo As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior2_MotivoSeparacion As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior2_Jefe As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior2_PuestoJefe As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior3_Tiempo As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior3_Empresa As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior3_Direccion As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior3_Telefono As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior3_Puesto As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior3_Sueldo As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior3_MotivoSeparacion As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior3_Jefe As Global.System.Data.DataColumn
        
        Private columnEmpleoAnterior3_PuestoJefe As Global.System.Data.DataColumn
        
        Private columnReferencia1_Nombre As Global.System.Data.DataColumn
        
        Private columnReferencia1_Direccion As Global.System.Data.DataColumn
        
        Private columnReferencia1_Telefono As Global.System.Data.DataColumn
        
        Private columnReferencia1_Ocupacion As Global.System.Data.DataColumn
        
        Private columnReferencia1_Tiempo As Global.System.Data.DataColumn
        
        Private columnReferencia2_Nombre As Global.System.Data.DataColumn
        
        Private columnReferencia2_Direccion As Global.System.Data.DataColumn
        
        Private columnReferencia2_Telefono As Global.System.Data.DataColumn
        
        Private columnReferencia2_Ocupacion As Global.System.Data.DataColumn
        
        Private columnReferencia2_Tiempo As Global.System.Data.DataColumn
        
        Private columnReferencia3_Nombre As Global.System.Data.DataColumn
        
        Private columnReferencia3_Direccion As Global.System.Data.DataColumn
        
        Private columnReferencia3_Telefono As Global.System.Data.DataColumn
        
        Private columnReferencia3_Ocupacion As Global.System.Data.DataColumn
        
        Private columnReferencia3_Tiempo As Global.System.Data.DataColumn
        
        Private columnGeneral_ComoEntero As Global.System.Data.DataColumn
        
        Private columnGeneral_Automovil As Global.System.Data.DataColumn
        
        Private columnGeneral_AutoMarca As Global.System.Data.DataColumn
        
        Private columnGeneral_AutoModelo As Global.System.Data.DataColumn
        
        Private columnGeneral_ParienteTrabajaNosotros As Global.System.Data.DataColumn
        
        Private columnGeneral_Deudas As Global.System.Data.DataColumn
        
        Private columnGeneral_DeudasMonto As Global.System.Data.DataColumn
        
        Private columnGeneral_IngresoExtra As Global.System.Data.DataColumn
        
        Private columnGeneral_CasaPropia As Global.System.Data.DataColumn
        
        Private columnGeneral_Renta As Global.System.Data.DataColumn
        
        Private columnGeneral_RentaMonto As Global.System.Data.DataColumn
        
        Private columnGeneral_PuedeViajar As Global.System.Data.DataColumn
        
        Private columnGeneral_FechaIniciarTrabajar As Global.System.Data.DataColumn
        
        Private columnDaec_PersonasDependen As Global.System.Data.DataColumn
        
        Private columnDaec_PersonasVivenEnCasa As Global.System.Data.DataColumn
        
        Private columnDaec_MontoGastosMensuales As Global.System.Data.DataColumn
        
        Private columnDaec_AlguienAyudaGastos As Global.System.Data.DataColumn
        
        Private columnDaec_AyudaAportacion As Global.System.Data.DataColumn
        
        Private columnDaec_Fumas As Global.System.Data.DataColumn
        
        Private columnDaec_FumarFrecuencia As Global.System.Data.DataColumn
        
        Private columnDaec_Beber As Global.System.Data.DataColumn
        
        Private columnDaec_BeberFrecuencia As Global.System.Data.DataColumn
        
        Private columnDaec_AccidenteAnterior As Global.System.Data.DataColumn
        
        Private columnDaec_AccidenteDescripcion As Global.System.Data.DataColumn
        
        Private columnDaec_EnfermedadCronica As Global.System.Data.DataColumn
        
        Private columnDaec_EnfermedadCronicaDescripcion As Global.System.Data.DataColumn
        
        Private columnDaec_Tatuaje As Global.System.Data.DataColumn
        
        Private columnDaec_TatuajeLugar As Global.System.Data.DataColumn
        
        Private columnDaec_Alergia As Global.System.Data.DataColumn
        
        Private columnDaec_AlergiaDescripcion As Global.System.Data.DataColumn
        
        Private columnDaec_Religion As Global.System.Data.DataColumn
        
        Private columnEmer_Nombre As Global.System.Data.DataColumn
        
        Private columnEmer_TelefonoFijo As Global.System.Data.DataColumn
        
        Private columnEmer_TelefonoCelular As Global.System.Data.DataColumn
        
        Private columnEmer_Direccion As Global.System.Data.DataColumn
        
        Private columnEmer_Nombre1 As Global.System.Data.DataColumn
        
        Private columnEmer_TelefonoFijo1 As Global.System.Data.DataColumn
        
        Private columnEmer_TelefonoCelular1 As Global.System.Data.DataColumn
        
        Private columnEmer_Direccion1 As Global.System.Data.DataColumn
        
        Private columnEmer_Nombre2 As Global.System.Data.DataColumn
        
        Private columnEmer_TelefonoFijo2 As Global.System.Data.DataColumn
        
        Private columnEmer_TelefonoCelular2 As Global.System.Data.DataColumn
        
        Private columnEmer_Direccion2 As Global.System.Data.DataColumn
        
        Private columnDomicilio_Cruzamiento1 As Global.System.Data.DataColumn
        
        Private columnDomicilio_Cruzamiento2 As Global.System.Data.DataColumn
        
        Private columnDomicilio_Numero As Global.System.Data.DataColumn
        
        Private columnStatusAspirante As Global.System.Data.DataColumn
        
        Private columnDomicilio_Ciudad As Global.System.Data.DataColumn
        
        Private columnAca_Diplomado_Nombre As Global.System.Data.DataColumn
        
        Private columnAca_Diplomado_Duracion As Global.System.Data.DataColumn
        
        Private columnAca_Diplomado_Institucion As Global.System.Data.DataColumn
        
        Private columnFechaAlta1 As Global.System.Data.DataColumn
        
        Private columnFileCredencial As Global.System.Data.DataColumn
        
        Private columnFileCurriculum As Global.System.Data.DataColumn
        
        Private columnFileFoto As Global.System.Data.DataColumn
        
        Private columnFecha1 As Global.System.Data.DataColumn
        
        Private columnFecha2 As Global.System.Data.DataColumn
        
        Private columnFecha3 As Global.System.Data.DataColumn
        
        Private columnFecha4 As Global.System.Data.DataColumn
        
        Private columnFecha5 As Global.System.Data.DataColumn
        
        Private columnFecha6 As Global.System.Data.DataColumn
        
        Private columnFecha7 As Global.System.Data.DataColumn
        
        Private columnFecha8 As Global.System.Data.DataColumn
        
        Private columnFecha9 As Global.System.Data.DataColumn
        
        Private columnFecha10 As Global.System.Data.DataColumn
        
        Private columnPlantillaSalarioDiario As Global.System.Data.DataColumn
        
        Private columnPlantillaDias As Global.System.Data.DataColumn
        
        Private columnPlantillaZona As Global.System.Data.DataColumn
        
        Private columnPlantillaRegistroPatronal As Global.System.Data.DataColumn
        
        Private columnPlantillaArea As Global.System.Data.DataColumn
        
        Private columnPlantillaSucursal As Global.System.Data.DataColumn
        
        Private columnPlantillaIDPuesto As Global.System.Data.DataColumn
        
        Private columnPlantillaBancoPago As Global.System.Data.DataColumn
        
        Private columnPlantillaTipoJornada As Global.System.Data.DataColumn
        
        Private columnPlantillaTipoRegimen As Global.System.Data.DataColumn
        
        Private columnPlantillaTipoContrato As Global.System.Data.DataColumn
        
        Private columnPlantillaCuentaBancariaTransfer As Global.System.Data.DataColumn
        
        Private columnPlantillaPrestacion1 As Global.System.Data.DataColumn
        
        Private columnPlantillaPrestacion2 As Global.System.Data.DataColumn
        
        Private columnPlantillaPrestacion3 As Global.System.Data.DataColumn
        
        Private columnPlantillaPrestacion4 As Global.System.Data.DataColumn
        
        Private columnPlantillaPrestacion5 As Global.System.Data.DataColumn
        
        Private columnPlantillaPrestacion6 As Global.System.Data.DataColumn
        
        Private columnPlantillaPrestacion7 As Global.System.Data.DataColumn
        
        Private columnPlantillaPrestacion8 As Global.System.Data.DataColumn
        
        Private columnPlantillaPrestacion9 As Global.System.Data.DataColumn
        
        Private columnPlantillaPrestacion10 As Global.System.Data.DataColumn
        
        Private columnPlantillaSDI As Global.System.Data.DataColumn
        
        Private columnRelojNumSuc As Global.System.Data.DataColumn
        
        Private columnESTATUS_CONT_PRIMA_SEGURO_SOCIAL As Global.System.Data.DataColumn
        
        Private columnGS_WORK_ID_CONTROL_ACCESO As Global.System.Data.DataColumn
        
        Private columnGS_WORK_ID_CONTENEDOR As Global.System.Data.DataColumn
        
        Private columnGS_WORK_ID_CITACIONES As Global.System.Data.DataColumn
        
        Private columnGS_WORK_ID_EVALUACIONES As Global.System.Data.DataColumn
        
        Private columnGS_WORK_ID_RRHH As Global.System.Data.DataColumn
        
        Private columnGS_WORK_ID_VIAJES As Global.System.Data.DataColumn
        
        Private columnGS_WORK_ID_ASISTENCIAS As Global.System.Data.DataColumn
        
        Private columnFECHA_INICIO_PRIMA_SEGURO_SOCIAL As Global.System.Data.DataColumn
        
        Private columnFECHA_TERMINO_PRIMA_SEGURO_SOCIAL As Global.System.Data.DataColumn
        
        Private columnESTATUS_FINIQUITO As Global.System.Data.DataColumn
        
        Private columnID_RELOJ_CHECADOR_USUARIO As Global.System.Data.DataColumn
        
        Private columnESTATUS_SUCURSAL As Global.System.Data.DataColumn
        
        Private columnESTATUS_INICIO_FORMULA_DE_FINANCIAMIENTO As Global.System.Data.DataColumn
        
        Private columnTARJETA_DE_CREDITO_INTERESES As Global.System.Data.DataColumn
        
        Private columnSUELDO_DIARIO As Global.System.Data.DataColumn
        
        Private columnSUELDO_MENSUAL As Global.System.Data.DataColumn
        
        Private columnESTATUS_REPARTO_PTU As Global.System.Data.DataColumn
        
        Private columnFECHA_INICIO_CARGO As Global.System.Data.DataColumn
        
        Private columnFECHA_TERMINO_CARGO As Global.System.Data.DataColumn
        
        Private columnESTATUS_ARCHIVO As Global.System.Data.DataColumn
        
        Private columnESTATUS_SITUACION As Global.System.Data.DataColumn
        
        Private columnFECHA_NOTA_PERIODO_ACTIVIDAD As Global.System.Data.DataColumn
        
        Private columnNOTA_PERIODO_ACTIVIDAD As Global.System.Data.DataColumn
        
        Private columnID_CONTADOR_DOCUMENTO_DESTINO As Global.System.Data.DataColumn
        
        Private columnID_CONTADOR_DOCUMENTO_ORIGEN As Global.System.Data.DataColumn
        
        Private columnNOTA_CONTADOR_DOCUMENTO_DESTINO As Global.System.Data.DataColumn
        
        Private columnNOTA_CONTADOR_DOCUMENTO_ORIGEN As Global.System.Data.DataColumn
        
        Private columnNOMBRE_COMPLETO_EMPLEADO As Global.System.Data.DataColumn
        
        Private columnNOMBRE_CONTADOR_DOCUMENTO_DESTINO As Global.System.Data.DataColumn
        
        Private columnNOMBRE_CONTADOR_DOCUMENTO_ORIGEN As Global.System.Data.DataColumn
        
        Private columnNOMBRE_COMERCIAL As Global.System.Data.DataColumn
        
        Private columnNOMBRE_EMPRESA As Global.System.Data.DataColumn
        
        Private columnNOMBRE_JERARQUIA As Global.System.Data.DataColumn
        
        Private columnNOMBRE_SUCURSAL As Global.System.Data.DataColumn
        
        Private columnOBSERVACION As Global.System.Data.DataColumn
        
        Private columnOBSERVACION_INDICADOR As Global.System.Data.DataColumn
        
        Private columnORIGEN As Global.System.Data.DataColumn
        
        Private columnPROTECCION_RIESGO As Global.System.Data.DataColumn
        
        Private columnREFERENCIA As Global.System.Data.DataColumn
        
        Private columnREFERENCIA_CONTADOR As Global.System.Data.DataColumn
        
        Private columnSERIE_DOCUMENTO As Global.System.Data.DataColumn
        
        Private columnSUELDO_NOMINAL As Global.System.Data.DataColumn
        
        Private columnSUELDO_REEMBOLSADO As Global.System.Data.DataColumn
        
        Private columnSUELDO_SOCIAL As Global.System.Data.DataColumn
        
        Private columnTOTAL_BRUTO As Global.System.Data.DataColumn
        
        Private columnTOTAL_COBRADO As Global.System.Data.DataColumn
        
        Private columnTOTAL_COMISIONES As Global.System.Data.DataColumn
        
        Private columnTOTAL_DESCUENTOS As Global.System.Data.DataColumn
        
        Private columnTOTAL_INGRESOS As Global.System.Data.DataColumn
        
        Private columnTOTAL_NETO As Global.System.Data.DataColumn
        
        Private columnTOTAL_POR_COBRAR As Global.System.Data.DataColumn
        
        Private columnUSA_ACCION_DISCIPLINARIA As Global.System.Data.DataColumn
        
        Private columnUSA_CALBOFICIO_MASIVO As Global.System.Data.DataColumn
        
        Private columnUSA_CARGO As Global.System.Data.DataColumn
        
        Private columnUSA_COBRO_PREVENTIVO As Global.System.Data.DataColumn
        
        Private columnUSA_COMISION As Global.System.Data.DataColumn
        
        Private columnUSA_DESCUENTO_PRESTAMO As Global.System.Data.DataColumn
        
        Private columnUSA_HORA_EXTRA As Global.System.Data.DataColumn
        
        Private columnUSA_MARCACION As Global.System.Data.DataColumn
        
        Private columnUSA_OTRO_DESCUENTO As Global.System.Data.DataColumn
        
        Private columnUSA_OTRO_INGRESO As Global.System.Data.DataColumn
        
        Private columnVICERRECTORADO As Global.System.Data.DataColumn
        
        Private columnVICERRECTORADO_CONTADOR As Global.System.Data.DataColumn
        
        Private columnVICERRECTORADO_DESIGNACION As Global.System.Data.DataColumn
        
        Private columnVIGENTE As Global.System.Data.DataColumn
        
        Private columnVALOR_ACUMULADO As Global.System.Data.DataColumn
        
        Private columnVALOR_INICIAL As Global.System.Data.DataColumn
        
        Private columnVIGENCIA_APROBACION As Global.System.Data.DataColumn
        
        Private columnVIGENCIA_INACTIVACION As Global.System.Data.DataColumn
        
        Private columnEMPL_TPIA As Global.System.Data.DataColumn
        
        Private columnEMPL_TPCN As Global.System.Data.DataColumn
        
        Private columnEMPL_RFC As Global.System.Data.DataColumn
        
        Private columnEMPL_NSOC As Global.System.Data.DataColumn
        
        Private columnEMPL_CURP As Global.System.Data.DataColumn
        
        Private columnEMPL_ESCV As Global.System.Data.DataColumn
        
        Private columnEMPL_GNRO As Global.System.Data.DataColumn
        
        Private columnEMPL_CVPS As Global.System.Data.DataColumn
        
        Private columnEMPL_MDCT As Global.System.Data.DataColumn
        
        Private columnEMPL_MOVS As Global.System.Data.DataColumn
        
        Private columnEMPL_ALMC As Global.System.Data.DataColumn
        
        Private columnEMPL_CTBL As Global.System.Data.DataColumn
        
        Private columnEMPL_INFL As Global.System.Data.DataColumn
        
        Private columnEMPL_PUNV As Global.System.Data.DataColumn
        
        Private columnEMPL_SSVC As Global.System.Data.DataColumn
        
        Private columnEMPL_CRSS As Global.System.Data.DataColumn
        
        Private columnEMPL_CAEX As Global.System.Data.DataColumn
        
        Private columnEMPL_TELF As Global.System.Data.DataColumn
        
        Private columnEMPL_VCNT As Global.System.Data.DataColumn
        
        Private columnEMPL_ANTS As Global.System.Data.DataColumn
        
        Private columnEMPL_LTMI As Global.System.Data.DataColumn
        
        Private columnEMPL_ALTR As Global.System.Data.DataColumn
        
        Private columnEMPL_PRVH As Global.System.Data.DataColumn
        
        Private columnEMPL_BNCR As Global.System.Data.DataColumn
        
        Private columnEMPL_LBRF As Global.System.Data.DataColumn
        
        Private columnEMPL_NMOV As Global.System.Data.DataColumn
        
        Private columnEMPL_ESCL As Global.System.Data.DataColumn
        
        Private columnEMPL_BNVL As Global.System.Data.DataColumn
        
        Private columnEMPL_TPPG As Global.System.Data.DataColumn
        
        Private columnEMPL_CGPT As Global.System.Data.DataColumn
        
        Private columnEMPL_LPGN As Global.System.Data.DataColumn
        
        Private columnEMPL_SALT As Global.System.Data.DataColumn
        
        Private columnEMPL_HRIO As Global.System.Data.DataColumn
        
        Private columnEMPL_CTPR As Global.System.Data.DataColumn
        
        Private columnEMPL_TPSG As Global.System.Data.DataColumn
        
        Private columnEMPL_PLGP As Global.System.Data.DataColumn
        
        Private columnEMPL_CAEM As Global.System.Data.DataColumn
        
        Private columnEMPL_CTSB As Global.System.Data.DataColumn
        
        Private columnEMPL_CTNN As Global.System.Data.DataColumn
        
        Private columnEMPL_FOTO As Global.System.Data.DataColumn
        
        Private columnEMPL_PSDD As Global.System.Data.DataColumn
        
        Private columnEMPL_CUNT As Global.System.Data.DataColumn
        
        Private columnEMPL_CTFL As Global.System.Data.DataColumn
        
        Private columnEMPL_VLCS As Global.System.Data.DataColumn
        
        Private columnEMPL_DTAP As Global.System.Data.DataColumn
        
        Private columnEMPL_DTNC As Global.System.Data.DataColumn
        
        Private columnEMPL_CTFB As Global.System.Data.DataColumn
        
        Private columnEMPL_FTNC As Global.System.Data.DataColumn
        
        Private columnEMPL_BTME As Global.System.Data.DataColumn
        
        Private columnempl_nombre As Global.System.Data.DataColumn
        
        Private columnempl_apellido As Global.System.Data.DataColumn
        
        Private columnempl_sexo As Global.System.Data.DataColumn
        
        Private columnempl_fecha_nac As Global.System.Data.DataColumn
        
        Private columnempl_lugar_nac As Global.System.Data.DataColumn
        
        Private columnempl_estado_civil As Global.System.Data.DataColumn
        
        Private columnempl_ci As Global.System.Data.DataColumn
        
        Private columnempl_ci_fecha_emision As Global.System.Data.DataColumn
        
        Private columnempl_ci_fecha_vto As Global.System.Data.DataColumn
        
        Private columnEmployeeDate04 As Global.System.Data.DataColumn
        
        Private columnEmployeeDate05 As Global.System.Data.DataColumn
        
        Private columnEmployeeDate06 As Global.System.Data.DataColumn
        
        Private columnEmployeeDate07 As Global.System.Data.DataColumn
        
        Private columnEmployeeDate08 As Global.System.Data.DataColumn
        
        Private columnEmployeeDate09 As Global.System.Data.DataColumn
        
        Private columnEmployeeDate10 As Global.System.Data.DataColumn
        
        Private columnEmployeeDate11 As Global.System.Data.DataColumn
        
        Private columnEmployeeAmount01 As Global.System.Data.DataColumn
        
        Private columnEmployeeAmount02 As Global.System.Data.DataColumn
        
        Private columnEmployeeText07 As Global.System.Data.DataColumn
        
        Private columnEmployeeText08 As Global.System.Data.DataColumn
        
        Private columnEmployeeText09 As Global.System.Data.DataColumn
        
        Private columnEmployeeNumber01 As Global.System.Data.DataColumn
        
        Private columnEmployeeNumber02 As Global.System.Data.DataColumn
        
        Private columnEmployeeText10 As Global.System.Data.DataColumn
        
        Private columnEmployeeText11 As Global.System.Data.DataColumn
        
        Private columnEmployeeNumber03 As Global.System.Data.DataColumn
        
        Private columnEmployeeText12 As Global.System.Data.DataColumn
        
        Private columnEmployeeText13 As Global.System.Data.DataColumn
        
        Private columnEmployeeAmount03 As Global.System.Data.DataColumn
        
        Private columnEmployeeAmount04 As Global.System.Data.DataColumn
        
        Private columnEmployeeAmount05 As Global.System.Data.DataColumn
        
        Private columnEmployeeAmount06 As Global.System.Data.DataColumn
        
        Private columnEmployeeAmount07 As Global.System.Data.DataColumn
        
        Private columnEmployeeAmount08 As Global.System.Data.DataColumn
        
        Private columnEmployeeAmount09 As Global.System.Data.DataColumn
        
        Private columnEmployeeAmount10 As Global.System.Data.DataColumn
        
        Private columnEmployeeAmount11 As Global.System.Data.DataColumn
        
        Private columnEmployeeAmount12 As Global.System.Data.DataColumn
        
        Private columnEmployeeAmount13 As Global.System.Data.DataColumn
        
        Private columnEmployeeNumber04 As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "RRHH_EMPLEADOS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDEmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDEmpleado
            End Get
        End Property
        
        Public ReadOnly Property ESTATUS_CONT_PRIMA_SEGURO_SOCIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESTATUS_CONT_PRIMA_SEGURO_SOCIAL
            End Get
        End Property
        
        Public ReadOnly Property GS_WORK_ID_CONTROL_ACCESOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGS_WORK_ID_CONTROL_ACCESO
            End Get
        End Property
        
        Public ReadOnly Property GS_WORK_ID_CONTENEDORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGS_WORK_ID_CONTENEDOR
            End Get
        End Property
        
        Public ReadOnly Property GS_WORK_ID_CITACIONESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGS_WORK_ID_CITACIONES
            End Get
        End Property
        
        Public ReadOnly Property GS_WORK_ID_EVALUACIONESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGS_WORK_ID_EVALUACIONES
            End Get
        End Property
        
        Public ReadOnly Property GS_WORK_ID_RRHHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGS_WORK_ID_RRHH
            End Get
        End Property
        
        Public ReadOnly Property GS_WORK_ID_VIAJESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGS_WORK_ID_VIAJES
            End Get
        End Property
        
        Public ReadOnly Property GS_WORK_ID_ASISTENCIASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGS_WORK_ID_ASISTENCIAS
            End Get
        End Property
        
        Public ReadOnly Property FECHA_INICIO_PRIMA_SEGURO_SOCIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA_INICIO_PRIMA_SEGURO_SOCIAL
            End Get
        End Property
        
        Public ReadOnly Property FECHA_TERMINO_PRIMA_SEGURO_SOCIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA_TERMINO_PRIMA_SEGURO_SOCIAL
            End Get
        End Property
        
        Public ReadOnly Property ESTATUS_FINIQUITOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESTATUS_FINIQUITO
            End Get
        End Property
        
        Public ReadOnly Property ID_RELOJ_CHECADOR_USUARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_RELOJ_CHECADOR_USUARIO
            End Get
        End Property
        
        Public ReadOnly Property ESTATUS_SUCURSALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESTATUS_SUCURSAL
            End Get
        End Property
        
        Public ReadOnly Property ESTATUS_INICIO_FORMULA_DE_FINANCIAMIENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESTATUS_INICIO_FORMULA_DE_FINANCIAMIENTO
            End Get
        End Property
        
        Public ReadOnly Property TARJETA_DE_CREDITO_INTERESESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTARJETA_DE_CREDITO_INTERESES
            End Get
        End Property
        
        Public ReadOnly Property SUELDO_DIARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUELDO_DIARIO
            End Get
        End Property
        
        Public ReadOnly Property SUELDO_MENSUALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUELDO_MENSUAL
            End Get
        End Property
        
        Public ReadOnly Property ESTATUS_REPARTO_PTUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESTATUS_REPARTO_PTU
            End Get
        End Property
        
        Public ReadOnly Property FECHA_INICIO_CARGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA_INICIO_CARGO
            End Get
        End Property
        
        Public ReadOnly Property FECHA_TERMINO_CARGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA_TERMINO_CARGO
            End Get
        End Property
        
        Public ReadOnly Property ESTATUS_ARCHIVOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESTATUS_ARCHIVO
            End Get
        End Property
        
        Public ReadOnly Property ESTATUS_SITUACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESTATUS_SITUACION
            End Get
        End Property
        
        Public ReadOnly Property FECHA_NOTA_PERIODO_ACTIVIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA_NOTA_PERIODO_ACTIVIDAD
            End Get
        End Property
        
        Public ReadOnly Property NOTA_PERIODO_ACTIVIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTA_PERIODO_ACTIVIDAD
            End Get
        End Property
        
        Public ReadOnly Property ID_CONTADOR_DOCUMENTO_DESTINOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_CONTADOR_DOCUMENTO_DESTINO
            End Get
        End Property
        
        Public ReadOnly Property ID_CONTADOR_DOCUMENTO_ORIGENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_CONTADOR_DOCUMENTO_ORIGEN
            End Get
        End Property
        
        Public ReadOnly Property NOTA_CONTADOR_DOCUMENTO_DESTINOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTA_CONTADOR_DOCUMENTO_DESTINO
            End Get
        End Property
        
        Public ReadOnly Property NOTA_CONTADOR_DOCUMENTO_ORIGENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTA_CONTADOR_DOCUMENTO_ORIGEN
            End Get
        End Property
        
        Public ReadOnly Property NOMBRE_COMPLETO_EMPLEADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_COMPLETO_EMPLEADO
            End Get
        End Property
        
        Public ReadOnly Property NOMBRE_CONTADOR_DOCUMENTO_DESTINOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_CONTADOR_DOCUMENTO_DESTINO
            End Get
        End Property
        
        Public ReadOnly Property NOMBRE_CONTADOR_DOCUMENTO_ORIGENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_CONTADOR_DOCUMENTO_ORIGEN
            End Get
        End Property
        
        Public ReadOnly Property NOMBRE_COMERCIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_COMERCIAL
            End Get
        End Property
        
        Public ReadOnly Property NOMBRE_EMPRESAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_EMPRESA
            End Get
        End Property
        
        Public ReadOnly Property NOMBRE_JERARQUIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_JERARQUIA
            End Get
        End Property
        
        Public ReadOnly Property NOMBRE_SUCURSALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_SUCURSAL
            End Get
        End Property
        
        Public ReadOnly Property OBSERVACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBSERVACION
            End Get
        End Property
        
        Public ReadOnly Property OBSERVACION_INDICADORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBSERVACION_INDICADOR
            End Get
        End Property
        
        Public ReadOnly Property ORIGENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORIGEN
            End Get
        End Property
        
        Public ReadOnly Property PROTECCION_RIESGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROTECCION_RIESGO
            End Get
        End Property
        
        Public ReadOnly Property REFERENCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREFERENCIA
            End Get
        End Property
        
        Public ReadOnly Property REFERENCIA_CONTADORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREFERENCIA_CONTADOR
            End Get
        End Property
        
        Public ReadOnly Property SERIE_DOCUMENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSERIE_DOCUMENTO
            End Get
        End Property
        
        Public ReadOnly Property SUELDO_NOMINALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUELDO_NOMINAL
            End Get
        End Property
        
        Public ReadOnly Property SUELDO_REEMBOLSADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUELDO_REEMBOLSADO
            End Get
        End Property
        
        Public ReadOnly Property SUELDO_SOCIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUELDO_SOCIAL
            End Get
        End Property
        
        Public ReadOnly Property TOTAL_BRUTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_BRUTO
            End Get
        End Property
        
        Public ReadOnly Property TOTAL_COBRADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_COBRADO
            End Get
        End Property
        
        Public ReadOnly Property TOTAL_COMISIONESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_COMISIONES
            End Get
        End Property
        
        Public ReadOnly Property TOTAL_DESCUENTOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_DESCUENTOS
            End Get
        End Property
        
        Public ReadOnly Property TOTAL_INGRESOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_INGRESOS
            End Get
        End Property
        
        Public ReadOnly Property TOTAL_NETOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_NETO
            End Get
        End Property
        
        Public ReadOnly Property TOTAL_POR_COBRARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_POR_COBRAR
            End Get
        End Property
        
        Public ReadOnly Property USA_ACCION_DISCIPLINARIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSA_ACCION_DISCIPLINARIA
            End Get
        End Property
        
        Public ReadOnly Property USA_CALBOFICIO_MASIVOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSA_CALBOFICIO_MASIVO
            End Get
        End Property
        
        Public ReadOnly Property USA_CARGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSA_CARGO
            End Get
        End Property
        
        Public ReadOnly Property USA_COBRO_PREVENTIVOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSA_COBRO_PREVENTIVO
            End Get
        End Property
        
        Public ReadOnly Property USA_COMISIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSA_COMISION
            End Get
        End Property
        
        Public ReadOnly Property USA_DESCUENTO_PRESTAMOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSA_DESCUENTO_PRESTAMO
            End Get
        End Property
        
        Public ReadOnly Property USA_HORA_EXTRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSA_HORA_EXTRA
            End Get
        End Property
        
        Public ReadOnly Property USA_MARCACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSA_MARCACION
            End Get
        End Property
        
        Public ReadOnly Property USA_OTRO_DESCUENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSA_OTRO_DESCUENTO
            End Get
        End Property
        
        Public ReadOnly Property USA_OTRO_INGRESOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSA_OTRO_INGRESO
            End Get
        End Property
        
        Public ReadOnly Property VICERRECTORADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVICERRECTORADO
            End Get
        End Property
        
        Public ReadOnly Property VICERRECTORADO_CONTADORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVICERRECTORADO_CONTADOR
            End Get
        End Property
        
        Public ReadOnly Property VICERRECTORADO_DESIGNACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVICERRECTORADO_DESIGNACION
            End Get
        End Property
        
        Public ReadOnly Property VIGENTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIGENTE
            End Get
        End Property
        
        Public ReadOnly Property VALOR_ACUMULADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALOR_ACUMULADO
            End Get
        End Property
        
        Public ReadOnly Property VALOR_INICIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALOR_INICIAL
            End Get
        End Property
        
        Public ReadOnly Property VIGENCIA_APROBACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIGENCIA_APROBACION
            End Get
        End Property
        
        Public ReadOnly Property VIGENCIA_INACTIVACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIGENCIA_INACTIVACION
            End Get
        End Property
        
        Public ReadOnly Property EMPL_TPIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_TPIA
            End Get
        End Property
        
        Public ReadOnly Property EMPL_TPCNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_TPCN
            End Get
        End Property
        
        Public ReadOnly Property EMPL_RFCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_RFC
            End Get
        End Property
        
        Public ReadOnly Property EMPL_NSOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_NSOC
            End Get
        End Property
        
        Public ReadOnly Property EMPL_CURPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_CURP
            End Get
        End Property
        
        Public ReadOnly Property EMPL_ESCVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_ESCV
            End Get
        End Property
        
        Public ReadOnly Property EMPL_GNROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_GNRO
            End Get
        End Property
        
        Public ReadOnly Property EMPL_CVPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_CVPS
            End Get
        End Property
        
        Public ReadOnly Property EMPL_MDCTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_MDCT
            End Get
        End Property
        
        Public ReadOnly Property EMPL_MOVSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_MOVS
            End Get
        End Property
        
        Public ReadOnly Property EMPL_ALMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_ALMC
            End Get
        End Property
        
        Public ReadOnly Property EMPL_CTBLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_CTBL
            End Get
        End Property
        
        Public ReadOnly Property EMPL_INFLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_INFL
            End Get
        End Property
        
        Public ReadOnly Property EMPL_PUNVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_PUNV
            End Get
        End Property
        
        Public ReadOnly Property EMPL_SSVCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_SSVC
            End Get
        End Property
        
        Public ReadOnly Property EMPL_CRSSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_CRSS
            End Get
        End Property
        
        Public ReadOnly Property EMPL_CAEXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_CAEX
            End Get
        End Property
        
        Public ReadOnly Property EMPL_TELFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_TELF
            End Get
        End Property
        
        Public ReadOnly Property EMPL_VCNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_VCNT
            End Get
        End Property
        
        Public ReadOnly Property EMPL_ANTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_ANTS
            End Get
        End Property
        
        Public ReadOnly Property EMPL_LTMIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_LTMI
            End Get
        End Property
        
        Public ReadOnly Property EMPL_ALTRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_ALTR
            End Get
        End Property
        
        Public ReadOnly Property EMPL_PRVHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_PRVH
            End Get
        End Property
        
        Public ReadOnly Property EMPL_BNCRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_BNCR
            End Get
        End Property
        
        Public ReadOnly Property EMPL_LBRFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_LBRF
            End Get
        End Property
        
        Public ReadOnly Property EMPL_NMOVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_NMOV
            End Get
        End Property
        
        Public ReadOnly Property EMPL_ESCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_ESCL
            End Get
        End Property
        
        Public ReadOnly Property EMPL_BNVLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_BNVL
            End Get
        End Property
        
        Public ReadOnly Property EMPL_TPPGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_TPPG
            End Get
        End Property
        
        Public ReadOnly Property EMPL_CGPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_CGPT
            End Get
        End Property
        
        Public ReadOnly Property EMPL_LPGNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_LPGN
            End Get
        End Property
        
        Public ReadOnly Property EMPL_SALTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_SALT
            End Get
        End Property
        
        Public ReadOnly Property EMPL_HRIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_HRIO
            End Get
        End Property
        
        Public ReadOnly Property EMPL_CTPRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_CTPR
            End Get
        End Property
        
        Public ReadOnly Property EMPL_TPSGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_TPSG
            End Get
        End Property
        
        Public ReadOnly Property EMPL_PLGPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_PLGP
            End Get
        End Property
        
        Public ReadOnly Property EMPL_CAEMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_CAEM
            End Get
        End Property
        
        Public ReadOnly Property EMPL_CTSBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_CTSB
            End Get
        End Property
        
        Public ReadOnly Property EMPL_CTNNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_CTNN
            End Get
        End Property
        
        Public ReadOnly Property EMPL_FOTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_FOTO
            End Get
        End Property
        
        Public ReadOnly Property EMPL_PSDDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_PSDD
            End Get
        End Property
        
        Public ReadOnly Property EMPL_CUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_CUNT
            End Get
        End Property
        
        Public ReadOnly Property EMPL_CTFLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_CTFL
            End Get
        End Property
        
        Public ReadOnly Property EMPL_VLCSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_VLCS
            End Get
        End Property
        
        Public ReadOnly Property EMPL_DTAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_DTAP
            End Get
        End Property
        
        Public ReadOnly Property EMPL_DTNCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_DTNC
            End Get
        End Property
        
        Public ReadOnly Property EMPL_CTFBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_CTFB
            End Get
        End Property
        
        Public ReadOnly Property EMPL_FTNCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_FTNC
            End Get
        End Property
        
        Public ReadOnly Property EMPL_BTMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPL_BTME
            End Get
        End Property
        
        Public ReadOnly Property empl_nombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnempl_nombre
            End Get
        End Property
        
        Public ReadOnly Property empl_apellidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnempl_apellido
            End Get
        End Property
        
        Public ReadOnly Property empl_sexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnempl_sexo
            End Get
        End Property
        
        Public ReadOnly Property empl_fecha_nacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnempl_fecha_nac
            End Get
        End Property
        
        Public ReadOnly Property empl_lugar_nacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnempl_lugar_nac
            End Get
        End Property
        
        Public ReadOnly Property empl_estado_civilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnempl_estado_civil
            End Get
        End Property
        
        Public ReadOnly Property empl_ciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnempl_ci
            End Get
        End Property
        
        Public ReadOnly Property empl_ci_fecha_emisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnempl_ci_fecha_emision
            End Get
        End Property
        
        Public ReadOnly Property empl_ci_fecha_vtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnempl_ci_fecha_vto
            End Get
        End Property
        
        Public ReadOnly Property EmployeeDate04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeDate04
            End Get
        End Property
        
        Public ReadOnly Property EmployeeDate05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeDate05
            End Get
        End Property
        
        Public ReadOnly Property EmployeeDate06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeDate06
            End Get
        End Property
        
        Public ReadOnly Property EmployeeDate07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeDate07
            End Get
        End Property
        
        Public ReadOnly Property EmployeeDate08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeDate08
            End Get
        End Property
        
        Public ReadOnly Property EmployeeDate09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeDate09
            End Get
        End Property
        
        Public ReadOnly Property EmployeeDate10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeDate10
            End Get
        End Property
        
        Public ReadOnly Property EmployeeDate11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeDate11
            End Get
        End Property
        
        Public ReadOnly Property EmployeeAmount01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeAmount01
            End Get
        End Property
        
        Public ReadOnly Property EmployeeAmount02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeAmount02
            End Get
        End Property
        
        Public ReadOnly Property EmployeeText07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeText07
            End Get
        End Property
        
        Public ReadOnly Property EmployeeText08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeText08
            End Get
        End Property
        
        Public ReadOnly Property EmployeeText09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeText09
            End Get
        End Property
        
        Public ReadOnly Property EmployeeNumber01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeNumber01
            End Get
        End Property
        
        Public ReadOnly Property EmployeeNumber02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeNumber02
            End Get
        End Property
        
        Public ReadOnly Property EmployeeText10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeText10
            End Get
        End Property
        
        Public ReadOnly Property EmployeeText11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeText11
            End Get
        End Property
        
        Public ReadOnly Property EmployeeNumber03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeNumber03
            End Get
        End Property
        
        Public ReadOnly Property EmployeeText12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeText12
            End Get
        End Property
        
        Public ReadOnly Property EmployeeText13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeText13
            End Get
        End Property
        
        Public ReadOnly Property EmployeeAmount03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeAmount03
            End Get
        End Property
        
        Public ReadOnly Property EmployeeAmount04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeAmount04
            End Get
        End Property
        
        Public ReadOnly Property EmployeeAmount05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeAmount05
            End Get
        End Property
        
        Public ReadOnly Property EmployeeAmount06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeAmount06
            End Get
        End Property
        
        Public ReadOnly Property EmployeeAmount07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeAmount07
            End Get
        End Property
        
        Public ReadOnly Property EmployeeAmount08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeAmount08
            End Get
        End Property
        
        Public ReadOnly Property EmployeeAmount09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeAmount09
            End Get
        End Property
        
        Public ReadOnly Property EmployeeAmount10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeAmount10
            End Get
        End Property
        
        Public ReadOnly Property EmployeeAmount11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeAmount11
            End Get
        End Property
        
        Public ReadOnly Property EmployeeAmount12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeAmount12
            End Get
        End Property
        
        Public ReadOnly Property EmployeeAmount13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeAmount13
            End Get
        End Property
        
        Public ReadOnly Property EmployeeNumber04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeNumber04
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As EmployeeRow
            Get
                Return CType(Me.Rows(index),EmployeeRow)
            End Get
        End Property
        
        Public Function NewEmployeeRow() As EmployeeRow
            Return CType(Me.NewRow,EmployeeRow)
        End Function
        
        Private Sub InitClass()
            Me.columnIDEmpleado = New Global.System.Data.DataColumn("IDEmpleado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDEmpleado)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnApellidoPaterno = New Global.System.Data.DataColumn("ApellidoPaterno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApellidoPaterno)
            Me.columnApellidoMaterno = New Global.System.Data.DataColumn("ApellidoMaterno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApellidoMaterno)
            Me.columnDomicilio = New Global.System.Data.DataColumn("Domicilio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomicilio)
            Me.columnColonia = New Global.System.Data.DataColumn("Colonia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColonia)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnCodigoPostal = New Global.System.Data.DataColumn("CodigoPostal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoPostal)
            Me.columnRFC = New Global.System.Data.DataColumn("RFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFC)
            Me.columnIMSS = New Global.System.Data.DataColumn("IMSS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMSS)
            Me.columnFechaAlta = New Global.System.Data.DataColumn("FechaAlta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaAlta)
            Me.columnFechaBaja = New Global.System.Data.DataColumn("FechaBaja", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaBaja)
            Me.columnCalculaISRAnual = New Global.System.Data.DataColumn("CalculaISRAnual", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalculaISRAnual)
            Me.columnFechaNacimiento = New Global.System.Data.DataColumn("FechaNacimiento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaNacimiento)
            Me.columnNumeroContrato = New Global.System.Data.DataColumn("NumeroContrato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroContrato)
            Me.columnContraseña = New Global.System.Data.DataColumn("Contraseña", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContraseña)
            Me.columnCategoria1 = New Global.System.Data.DataColumn("Categoria1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoria1)
            Me.columnCategoria2 = New Global.System.Data.DataColumn("Categoria2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoria2)
            Me.columnIDEmpresa = New Global.System.Data.DataColumn("IDEmpresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDEmpresa)
            Me.columnNombreCompleto = New Global.System.Data.DataColumn("NombreCompleto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreCompleto)
            Me.columnCreatedBy = New Global.System.Data.DataColumn("CreatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedBy)
            Me.columnCreatedTime = New Global.System.Data.DataColumn("CreatedTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedTime)
            Me.columnCURP = New Global.System.Data.DataColumn("CURP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURP)
            Me.columnAntiguedad = New Global.System.Data.DataColumn("Antiguedad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAntiguedad)
            Me.columnDiasVaciones = New Global.System.Data.DataColumn("DiasVaciones", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasVaciones)
            Me.columnPass = New Global.System.Data.DataColumn("Pass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnPais = New Global.System.Data.DataColumn("Pais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPais)
            Me.columnTelefono1 = New Global.System.Data.DataColumn("Telefono1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono1)
            Me.columnTelefono2 = New Global.System.Data.DataColumn("Telefono2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2)
            Me.columnCategoriaPTU = New Global.System.Data.DataColumn("CategoriaPTU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoriaPTU)
            Me.columnValor1 = New Global.System.Data.DataColumn("Valor1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor1)
            Me.columnValor2 = New Global.System.Data.DataColumn("Valor2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor2)
            Me.columnValor3 = New Global.System.Data.DataColumn("Valor3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor3)
            Me.columnValor4 = New Global.System.Data.DataColumn("Valor4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor4)
            Me.columnValor5 = New Global.System.Data.DataColumn("Valor5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor5)
            Me.columnValor6 = New Global.System.Data.DataColumn("Valor6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor6)
            Me.columnValor7 = New Global.System.Data.DataColumn("Valor7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor7)
            Me.columnValor8 = New Global.System.Data.DataColumn("Valor8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor8)
            Me.columnValor9 = New Global.System.Data.DataColumn("Valor9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor9)
            Me.columnValor10 = New Global.System.Data.DataColumn("Valor10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor10)
            Me.columnNValor1 = New Global.System.Data.DataColumn("NValor1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor1)
            Me.columnNValor2 = New Global.System.Data.DataColumn("NValor2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor2)
            Me.columnNValor3 = New Global.System.Data.DataColumn("NValor3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor3)
            Me.columnNValor4 = New Global.System.Data.DataColumn("NValor4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor4)
            Me.columnNValor5 = New Global.System.Data.DataColumn("NValor5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor5)
            Me.columnNValor6 = New Global.System.Data.DataColumn("NValor6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor6)
            Me.columnNValor7 = New Global.System.Data.DataColumn("NValor7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor7)
            Me.columnNValor8 = New Global.System.Data.DataColumn("NValor8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor8)
            Me.columnNValor9 = New Global.System.Data.DataColumn("NValor9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor9)
            Me.columnNValor10 = New Global.System.Data.DataColumn("NValor10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor10)
            Me.columnBValor1 = New Global.System.Data.DataColumn("BValor1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor1)
            Me.columnBValor2 = New Global.System.Data.DataColumn("BValor2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor2)
            Me.columnBValor3 = New Global.System.Data.DataColumn("BValor3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor3)
            Me.columnBValor4 = New Global.System.Data.DataColumn("BValor4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor4)
            Me.columnBValor5 = New Global.System.Data.DataColumn("BValor5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor5)
            Me.columnBValor6 = New Global.System.Data.DataColumn("BValor6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor6)
            Me.columnBValor7 = New Global.System.Data.DataColumn("BValor7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor7)
            Me.columnBValor8 = New Global.System.Data.DataColumn("BValor8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor8)
            Me.columnBValor9 = New Global.System.Data.DataColumn("BValor9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor9)
            Me.columnBValor10 = New Global.System.Data.DataColumn("BValor10", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor10)
            Me.columnViveCon = New Global.System.Data.DataColumn("ViveCon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnViveCon)
            Me.columnEstadoCivil = New Global.System.Data.DataColumn("EstadoCivil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstadoCivil)
            Me.columnLicenciaManejo = New Global.System.Data.DataColumn("LicenciaManejo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenciaManejo)
            Me.columnPadeceEnfermedad = New Global.System.Data.DataColumn("PadeceEnfermedad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPadeceEnfermedad)
            Me.columnEstatura = New Global.System.Data.DataColumn("Estatura", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstatura)
            Me.columnPeso = New Global.System.Data.DataColumn("Peso", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeso)
            Me.columnPasatiempo = New Global.System.Data.DataColumn("Pasatiempo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasatiempo)
            Me.columnMetaVida = New Global.System.Data.DataColumn("MetaVida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetaVida)
            Me.columnDaso_EstadoSalud = New Global.System.Data.DataColumn("Daso_EstadoSalud", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaso_EstadoSalud)
            Me.columnDaso_Deporte = New Global.System.Data.DataColumn("Daso_Deporte", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaso_Deporte)
            Me.columnDaso_Club = New Global.System.Data.DataColumn("Daso_Club", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaso_Club)
            Me.columnDaso_Pasatiempo = New Global.System.Data.DataColumn("Daso_Pasatiempo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaso_Pasatiempo)
            Me.columnDaso_Metavida = New Global.System.Data.DataColumn("Daso_Metavida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaso_Metavida)
            Me.columnFam_Padre_Nombre = New Global.System.Data.DataColumn("Fam_Padre_Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFam_Padre_Nombre)
            Me.columnFam_Padre_Vive = New Global.System.Data.DataColumn("Fam_Padre_Vive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFam_Padre_Vive)
            Me.columnFam_Padre_Ocupacion = New Global.System.Data.DataColumn("Fam_Padre_Ocupacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFam_Padre_Ocupacion)
            Me.columnFam_Padre_Domicilio = New Global.System.Data.DataColumn("Fam_Padre_Domicilio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFam_Padre_Domicilio)
            Me.columnFam_Madre_Nombre = New Global.System.Data.DataColumn("Fam_Madre_Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFam_Madre_Nombre)
            Me.columnFam_Madre_Vive = New Global.System.Data.DataColumn("Fam_Madre_Vive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFam_Madre_Vive)
            Me.columnFam_Madre_Ocupacion = New Global.System.Data.DataColumn("Fam_Madre_Ocupacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFam_Madre_Ocupacion)
            Me.columnFam_Madre_Domicilio = New Global.System.Data.DataColumn("Fam_Madre_Domicilio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFam_Madre_Domicilio)
            Me.columnFam_Conyuge_Nombre = New Global.System.Data.DataColumn("Fam_Conyuge_Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFam_Conyuge_Nombre)
            Me.columnFam_Conyuge_Vive = New Global.System.Data.DataColumn("Fam_Conyuge_Vive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFam_Conyuge_Vive)
            Me.columnFam_Conyuge_Ocupacion = New Global.System.Data.DataColumn("Fam_Conyuge_Ocupacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFam_Conyuge_Ocupacion)
            Me.columnFam_Conyuge_Domicilio = New Global.System.Data.DataColumn("Fam_Conyuge_Domicilio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFam_Conyuge_Domicilio)
            Me.columnFam_Hijo1_Nombre = New Global.System.Data.DataColumn("Fam_Hijo1_Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFam_Hijo1_Nombre)
            Me.columnFam_Hijo1_Vive = New Global.System.Data.DataColumn("Fam_Hijo1_Vive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFam_Hijo1_Vive)
            Me.columnFam_Hijo1_Ocupacion = New Global.System.Data.DataColumn("Fam_Hijo1_Ocupacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFam_Hijo1_Ocupacion)
            Me.columnFam_Hijo1_Domicilio = New Global.System.Data.DataColumn("Fam_Hijo1_Domicilio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFam_Hijo1_Domicilio)
            Me.columnFam_Hijo2_Nombre = New Global.System.Data.DataColumn("Fam_Hijo2_Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFam_Hijo2_Nombre)
            Me.columnFam_Hijo2_Vive = New Global.System.Data.DataColumn("Fam_Hijo2_Vive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFam_Hijo2_Vive)
            Me.columnFam_Hijo2_Ocupacion = New Global.System.Data.DataColumn("Fam_Hijo2_Ocupacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFam_Hijo2_Ocupacion)
            Me.columnFam_Hijo2_Domicilio = New Global.System.Data.DataColumn("Fam_Hijo2_Domicilio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFam_Hijo2_Domicilio)
            Me.columnAca_Primaria_Escuela = New Global.System.Data.DataColumn("Aca_Primaria_Escuela", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Primaria_Escuela)
            Me.columnAca_Primaria_Direccion = New Global.System.Data.DataColumn("Aca_Primaria_Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Primaria_Direccion)
            Me.columnAca_Primaria_Desde = New Global.System.Data.DataColumn("Aca_Primaria_Desde", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Primaria_Desde)
            Me.columnAca_Primaria_Hasta = New Global.System.Data.DataColumn("Aca_Primaria_Hasta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Primaria_Hasta)
            Me.columnAca_Primaria_Documento = New Global.System.Data.DataColumn("Aca_Primaria_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Primaria_Documento)
            Me.columnAca_Secundaria_Escuela = New Global.System.Data.DataColumn("Aca_Secundaria_Escuela", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Secundaria_Escuela)
            Me.columnAca_Secundaria_Direccion = New Global.System.Data.DataColumn("Aca_Secundaria_Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Secundaria_Direccion)
            Me.columnAca_Secundaria_Desde = New Global.System.Data.DataColumn("Aca_Secundaria_Desde", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Secundaria_Desde)
            Me.columnAca_Secundaria_Hasta = New Global.System.Data.DataColumn("Aca_Secundaria_Hasta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Secundaria_Hasta)
            Me.columnAca_Secundaria_Documento = New Global.System.Data.DataColumn("Aca_Secundaria_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Secundaria_Documento)
            Me.columnAca_Preparatoria_Escuela = New Global.System.Data.DataColumn("Aca_Preparatoria_Escuela", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Preparatoria_Escuela)
            Me.columnAca_Preparatoria_Direccion = New Global.System.Data.DataColumn("Aca_Preparatoria_Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Preparatoria_Direccion)
            Me.columnAca_Preparatoria_Desde = New Global.System.Data.DataColumn("Aca_Preparatoria_Desde", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Preparatoria_Desde)
            Me.columnAca_Preparatoria_Hasta = New Global.System.Data.DataColumn("Aca_Preparatoria_Hasta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Preparatoria_Hasta)
            Me.columnAca_Preparatoria_Documento = New Global.System.Data.DataColumn("Aca_Preparatoria_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Preparatoria_Documento)
            Me.columnAca_Carrera_Escuela = New Global.System.Data.DataColumn("Aca_Carrera_Escuela", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Carrera_Escuela)
            Me.columnAca_Carrera_Direccion = New Global.System.Data.DataColumn("Aca_Carrera_Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Carrera_Direccion)
            Me.columnAca_Carrera_Desde = New Global.System.Data.DataColumn("Aca_Carrera_Desde", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Carrera_Desde)
            Me.columnAca_Carrera_Hasta = New Global.System.Data.DataColumn("Aca_Carrera_Hasta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Carrera_Hasta)
            Me.columnAca_Carrera_Documento = New Global.System.Data.DataColumn("Aca_Carrera_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Carrera_Documento)
            Me.columnAca_Carrera_Titulo = New Global.System.Data.DataColumn("Aca_Carrera_Titulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Carrera_Titulo)
            Me.columnAca_Otro_Escuela = New Global.System.Data.DataColumn("Aca_Otro_Escuela", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Otro_Escuela)
            Me.columnAca_Otro_Direccion = New Global.System.Data.DataColumn("Aca_Otro_Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Otro_Direccion)
            Me.columnAca_Otro_Desde = New Global.System.Data.DataColumn("Aca_Otro_Desde", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Otro_Desde)
            Me.columnAca_Otro_Hasta = New Global.System.Data.DataColumn("Aca_Otro_Hasta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Otro_Hasta)
            Me.columnAca_Otro_Documento = New Global.System.Data.DataColumn("Aca_Otro_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Otro_Documento)
            Me.columnAca_OtrosEstudios = New Global.System.Data.DataColumn("Aca_OtrosEstudios", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_OtrosEstudios)
            Me.columnCono_Idioma = New Global.System.Data.DataColumn("Cono_Idioma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCono_Idioma)
            Me.columnCono_FuncionesOficina = New Global.System.Data.DataColumn("Cono_FuncionesOficina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCono_FuncionesOficina)
            Me.columnCono_PaquetesComputo = New Global.System.Data.DataColumn("Cono_PaquetesComputo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCono_PaquetesComputo)
            Me.columnEmpleoAnterior1_Tiempo = New Global.System.Data.DataColumn("EmpleoAnterior1_Tiempo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior1_Tiempo)
            Me.columnEmpleoAnterior1_Empresa = New Global.System.Data.DataColumn("EmpleoAnterior1_Empresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior1_Empresa)
            Me.columnEmpleoAnterior1_Direccion = New Global.System.Data.DataColumn("EmpleoAnterior1_Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior1_Direccion)
            Me.columnEmpleoAnterior1_Telefono = New Global.System.Data.DataColumn("EmpleoAnterior1_Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior1_Telefono)
            Me.columnEmpleoAnterior1_Puesto = New Global.System.Data.DataColumn("EmpleoAnterior1_Puesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior1_Puesto)
            Me.columnEmpleoAnterior1_Sueldo = New Global.System.Data.DataColumn("EmpleoAnterior1_Sueldo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior1_Sueldo)
            Me.columnEmpleoAnterior1_MotivoSeparacion = New Global.System.Data.DataColumn("EmpleoAnterior1_MotivoSeparacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior1_MotivoSeparacion)
            Me.columnEmpleoAnterior1_Jefe = New Global.System.Data.DataColumn("EmpleoAnterior1_Jefe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior1_Jefe)
            Me.columnEmpleoAnterior1_PuestoJefe = New Global.System.Data.DataColumn("EmpleoAnterior1_PuestoJefe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior1_PuestoJefe)
            Me.columnEmpleoAnterior2_Tiempo = New Global.System.Data.DataColumn("EmpleoAnterior2_Tiempo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior2_Tiempo)
            Me.columnEmpleoAnterior2_Empresa = New Global.System.Data.DataColumn("EmpleoAnterior2_Empresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior2_Empresa)
            Me.columnEmpleoAnterior2_Direccion = New Global.System.Data.DataColumn("EmpleoAnterior2_Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior2_Direccion)
            Me.columnEmpleoAnterior2_Telefono = New Global.System.Data.DataColumn("EmpleoAnterior2_Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior2_Telefono)
            Me.columnEmpleoAnterior2_Puesto = New Global.System.Data.DataColumn("EmpleoAnterior2_Puesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior2_Puesto)
            Me.columnEmpleoAnterior2_Sueldo = New Global.System.Data.DataColumn("EmpleoAnterior2_Sueldo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior2_Sueldo)
            Me.columnEmpleoAnterior2_MotivoSeparacion = New Global.System.Data.DataColumn("EmpleoAnterior2_MotivoSeparacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior2_MotivoSeparacion)
            Me.columnEmpleoAnterior2_Jefe = New Global.System.Data.DataColumn("EmpleoAnterior2_Jefe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior2_Jefe)
            Me.columnEmpleoAnterior2_PuestoJefe = New Global.System.Data.DataColumn("EmpleoAnterior2_PuestoJefe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior2_PuestoJefe)
            Me.columnEmpleoAnterior3_Tiempo = New Global.System.Data.DataColumn("EmpleoAnterior3_Tiempo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior3_Tiempo)
            Me.columnEmpleoAnterior3_Empresa = New Global.System.Data.DataColumn("EmpleoAnterior3_Empresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior3_Empresa)
            Me.columnEmpleoAnterior3_Direccion = New Global.System.Data.DataColumn("EmpleoAnterior3_Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior3_Direccion)
            Me.columnEmpleoAnterior3_Telefono = New Global.System.Data.DataColumn("EmpleoAnterior3_Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior3_Telefono)
            Me.columnEmpleoAnterior3_Puesto = New Global.System.Data.DataColumn("EmpleoAnterior3_Puesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior3_Puesto)
            Me.columnEmpleoAnterior3_Sueldo = New Global.System.Data.DataColumn("EmpleoAnterior3_Sueldo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior3_Sueldo)
            Me.columnEmpleoAnterior3_MotivoSeparacion = New Global.System.Data.DataColumn("EmpleoAnterior3_MotivoSeparacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior3_MotivoSeparacion)
            Me.columnEmpleoAnterior3_Jefe = New Global.System.Data.DataColumn("EmpleoAnterior3_Jefe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior3_Jefe)
            Me.columnEmpleoAnterior3_PuestoJefe = New Global.System.Data.DataColumn("EmpleoAnterior3_PuestoJefe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleoAnterior3_PuestoJefe)
            Me.columnReferencia1_Nombre = New Global.System.Data.DataColumn("Referencia1_Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia1_Nombre)
            Me.columnReferencia1_Direccion = New Global.System.Data.DataColumn("Referencia1_Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia1_Direccion)
            Me.columnReferencia1_Telefono = New Global.System.Data.DataColumn("Referencia1_Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia1_Telefono)
            Me.columnReferencia1_Ocupacion = New Global.System.Data.DataColumn("Referencia1_Ocupacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia1_Ocupacion)
            Me.columnReferencia1_Tiempo = New Global.System.Data.DataColumn("Referencia1_Tiempo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia1_Tiempo)
            Me.columnReferencia2_Nombre = New Global.System.Data.DataColumn("Referencia2_Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia2_Nombre)
            Me.columnReferencia2_Direccion = New Global.System.Data.DataColumn("Referencia2_Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia2_Direccion)
            Me.columnReferencia2_Telefono = New Global.System.Data.DataColumn("Referencia2_Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia2_Telefono)
            Me.columnReferencia2_Ocupacion = New Global.System.Data.DataColumn("Referencia2_Ocupacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia2_Ocupacion)
            Me.columnReferencia2_Tiempo = New Global.System.Data.DataColumn("Referencia2_Tiempo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia2_Tiempo)
            Me.columnReferencia3_Nombre = New Global.System.Data.DataColumn("Referencia3_Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia3_Nombre)
            Me.columnReferencia3_Direccion = New Global.System.Data.DataColumn("Referencia3_Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia3_Direccion)
            Me.columnReferencia3_Telefono = New Global.System.Data.DataColumn("Referencia3_Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia3_Telefono)
            Me.columnReferencia3_Ocupacion = New Global.System.Data.DataColumn("Referencia3_Ocupacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia3_Ocupacion)
            Me.columnReferencia3_Tiempo = New Global.System.Data.DataColumn("Referencia3_Tiempo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia3_Tiempo)
            Me.columnGeneral_ComoEntero = New Global.System.Data.DataColumn("General_ComoEntero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneral_ComoEntero)
            Me.columnGeneral_Automovil = New Global.System.Data.DataColumn("General_Automovil", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneral_Automovil)
            Me.columnGeneral_AutoMarca = New Global.System.Data.DataColumn("General_AutoMarca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneral_AutoMarca)
            Me.columnGeneral_AutoModelo = New Global.System.Data.DataColumn("General_AutoModelo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneral_AutoModelo)
            Me.columnGeneral_ParienteTrabajaNosotros = New Global.System.Data.DataColumn("General_ParienteTrabajaNosotros", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneral_ParienteTrabajaNosotros)
            Me.columnGeneral_Deudas = New Global.System.Data.DataColumn("General_Deudas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneral_Deudas)
            Me.columnGeneral_DeudasMonto = New Global.System.Data.DataColumn("General_DeudasMonto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneral_DeudasMonto)
            Me.columnGeneral_IngresoExtra = New Global.System.Data.DataColumn("General_IngresoExtra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneral_IngresoExtra)
            Me.columnGeneral_CasaPropia = New Global.System.Data.DataColumn("General_CasaPropia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneral_CasaPropia)
            Me.columnGeneral_Renta = New Global.System.Data.DataColumn("General_Renta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneral_Renta)
            Me.columnGeneral_RentaMonto = New Global.System.Data.DataColumn("General_RentaMonto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneral_RentaMonto)
            Me.columnGeneral_PuedeViajar = New Global.System.Data.DataColumn("General_PuedeViajar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneral_PuedeViajar)
            Me.columnGeneral_FechaIniciarTrabajar = New Global.System.Data.DataColumn("General_FechaIniciarTrabajar", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeneral_FechaIniciarTrabajar)
            Me.columnDaec_PersonasDependen = New Global.System.Data.DataColumn("Daec_PersonasDependen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaec_PersonasDependen)
            Me.columnDaec_PersonasVivenEnCasa = New Global.System.Data.DataColumn("Daec_PersonasVivenEnCasa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaec_PersonasVivenEnCasa)
            Me.columnDaec_MontoGastosMensuales = New Global.System.Data.DataColumn("Daec_MontoGastosMensuales", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaec_MontoGastosMensuales)
            Me.columnDaec_AlguienAyudaGastos = New Global.System.Data.DataColumn("Daec_AlguienAyudaGastos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaec_AlguienAyudaGastos)
            Me.columnDaec_AyudaAportacion = New Global.System.Data.DataColumn("Daec_AyudaAportacion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaec_AyudaAportacion)
            Me.columnDaec_Fumas = New Global.System.Data.DataColumn("Daec_Fumas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaec_Fumas)
            Me.columnDaec_FumarFrecuencia = New Global.System.Data.DataColumn("Daec_FumarFrecuencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaec_FumarFrecuencia)
            Me.columnDaec_Beber = New Global.System.Data.DataColumn("Daec_Beber", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaec_Beber)
            Me.columnDaec_BeberFrecuencia = New Global.System.Data.DataColumn("Daec_BeberFrecuencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaec_BeberFrecuencia)
            Me.columnDaec_AccidenteAnterior = New Global.System.Data.DataColumn("Daec_AccidenteAnterior", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaec_AccidenteAnterior)
            Me.columnDaec_AccidenteDescripcion = New Global.System.Data.DataColumn("Daec_AccidenteDescripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaec_AccidenteDescripcion)
            Me.columnDaec_EnfermedadCronica = New Global.System.Data.DataColumn("Daec_EnfermedadCronica", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaec_EnfermedadCronica)
            Me.columnDaec_EnfermedadCronicaDescripcion = New Global.System.Data.DataColumn("Daec_EnfermedadCronicaDescripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaec_EnfermedadCronicaDescripcion)
            Me.columnDaec_Tatuaje = New Global.System.Data.DataColumn("Daec_Tatuaje", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaec_Tatuaje)
            Me.columnDaec_TatuajeLugar = New Global.System.Data.DataColumn("Daec_TatuajeLugar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaec_TatuajeLugar)
            Me.columnDaec_Alergia = New Global.System.Data.DataColumn("Daec_Alergia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaec_Alergia)
            Me.columnDaec_AlergiaDescripcion = New Global.System.Data.DataColumn("Daec_AlergiaDescripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaec_AlergiaDescripcion)
            Me.columnDaec_Religion = New Global.System.Data.DataColumn("Daec_Religion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaec_Religion)
            Me.columnEmer_Nombre = New Global.System.Data.DataColumn("Emer_Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmer_Nombre)
            Me.columnEmer_TelefonoFijo = New Global.System.Data.DataColumn("Emer_TelefonoFijo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmer_TelefonoFijo)
            Me.columnEmer_TelefonoCelular = New Global.System.Data.DataColumn("Emer_TelefonoCelular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmer_TelefonoCelular)
            Me.columnEmer_Direccion = New Global.System.Data.DataColumn("Emer_Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmer_Direccion)
            Me.columnEmer_Nombre1 = New Global.System.Data.DataColumn("Emer_Nombre1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmer_Nombre1)
            Me.columnEmer_TelefonoFijo1 = New Global.System.Data.DataColumn("Emer_TelefonoFijo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmer_TelefonoFijo1)
            Me.columnEmer_TelefonoCelular1 = New Global.System.Data.DataColumn("Emer_TelefonoCelular1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmer_TelefonoCelular1)
            Me.columnEmer_Direccion1 = New Global.System.Data.DataColumn("Emer_Direccion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmer_Direccion1)
            Me.columnEmer_Nombre2 = New Global.System.Data.DataColumn("Emer_Nombre2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmer_Nombre2)
            Me.columnEmer_TelefonoFijo2 = New Global.System.Data.DataColumn("Emer_TelefonoFijo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmer_TelefonoFijo2)
            Me.columnEmer_TelefonoCelular2 = New Global.System.Data.DataColumn("Emer_TelefonoCelular2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmer_TelefonoCelular2)
            Me.columnEmer_Direccion2 = New Global.System.Data.DataColumn("Emer_Direccion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmer_Direccion2)
            Me.columnDomicilio_Cruzamiento1 = New Global.System.Data.DataColumn("Domicilio_Cruzamiento1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomicilio_Cruzamiento1)
            Me.columnDomicilio_Cruzamiento2 = New Global.System.Data.DataColumn("Domicilio_Cruzamiento2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomicilio_Cruzamiento2)
            Me.columnDomicilio_Numero = New Global.System.Data.DataColumn("Domicilio_Numero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomicilio_Numero)
            Me.columnStatusAspirante = New Global.System.Data.DataColumn("StatusAspirante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusAspirante)
            Me.columnDomicilio_Ciudad = New Global.System.Data.DataColumn("Domicilio_Ciudad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomicilio_Ciudad)
            Me.columnAca_Diplomado_Nombre = New Global.System.Data.DataColumn("Aca_Diplomado_Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Diplomado_Nombre)
            Me.columnAca_Diplomado_Duracion = New Global.System.Data.DataColumn("Aca_Diplomado_Duracion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Diplomado_Duracion)
            Me.columnAca_Diplomado_Institucion = New Global.System.Data.DataColumn("Aca_Diplomado_Institucion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAca_Diplomado_Institucion)
            Me.columnFechaAlta1 = New Global.System.Data.DataColumn("FechaAlta1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaAlta1)
            Me.columnFileCredencial = New Global.System.Data.DataColumn("FileCredencial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileCredencial)
            Me.columnFileCurriculum = New Global.System.Data.DataColumn("FileCurriculum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileCurriculum)
            Me.columnFileFoto = New Global.System.Data.DataColumn("FileFoto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileFoto)
            Me.columnFecha1 = New Global.System.Data.DataColumn("Fecha1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha1)
            Me.columnFecha2 = New Global.System.Data.DataColumn("Fecha2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha2)
            Me.columnFecha3 = New Global.System.Data.DataColumn("Fecha3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha3)
            Me.columnFecha4 = New Global.System.Data.DataColumn("Fecha4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha4)
            Me.columnFecha5 = New Global.System.Data.DataColumn("Fecha5", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha5)
            Me.columnFecha6 = New Global.System.Data.DataColumn("Fecha6", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha6)
            Me.columnFecha7 = New Global.System.Data.DataColumn("Fecha7", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha7)
            Me.columnFecha8 = New Global.System.Data.DataColumn("Fecha8", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha8)
            Me.columnFecha9 = New Global.System.Data.DataColumn("Fecha9", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha9)
            Me.columnFecha10 = New Global.System.Data.DataColumn("Fecha10", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha10)
            Me.columnPlantillaSalarioDiario = New Global.System.Data.DataColumn("PlantillaSalarioDiario", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantillaSalarioDiario)
            Me.columnPlantillaDias = New Global.System.Data.DataColumn("PlantillaDias", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantillaDias)
            Me.columnPlantillaZona = New Global.System.Data.DataColumn("PlantillaZona", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantillaZona)
            Me.columnPlantillaRegistroPatronal = New Global.System.Data.DataColumn("PlantillaRegistroPatronal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantillaRegistroPatronal)
            Me.columnPlantillaArea = New Global.System.Data.DataColumn("PlantillaArea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantillaArea)
            Me.columnPlantillaSucursal = New Global.System.Data.DataColumn("PlantillaSucursal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantillaSucursal)
            Me.columnPlantillaIDPuesto = New Global.System.Data.DataColumn("PlantillaIDPuesto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantillaIDPuesto)
            Me.columnPlantillaBancoPago = New Global.System.Data.DataColumn("PlantillaBancoPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantillaBancoPago)
            Me.columnPlantillaTipoJornada = New Global.System.Data.DataColumn("PlantillaTipoJornada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantillaTipoJornada)
            Me.columnPlantillaTipoRegimen = New Global.System.Data.DataColumn("PlantillaTipoRegimen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantillaTipoRegimen)
            Me.columnPlantillaTipoContrato = New Global.System.Data.DataColumn("PlantillaTipoContrato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantillaTipoContrato)
            Me.columnPlantillaCuentaBancariaTransfer = New Global.System.Data.DataColumn("PlantillaCuentaBancariaTransfer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantillaCuentaBancariaTransfer)
            Me.columnPlantillaPrestacion1 = New Global.System.Data.DataColumn("PlantillaPrestacion1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantillaPrestacion1)
            Me.columnPlantillaPrestacion2 = New Global.System.Data.DataColumn("PlantillaPrestacion2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantillaPrestacion2)
            Me.columnPlantillaPrestacion3 = New Global.System.Data.DataColumn("PlantillaPrestacion3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantillaPrestacion3)
            Me.columnPlantillaPrestacion4 = New Global.System.Data.DataColumn("PlantillaPrestacion4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantillaPrestacion4)
            Me.columnPlantillaPrestacion5 = New Global.System.Data.DataColumn("PlantillaPrestacion5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantillaPrestacion5)
            Me.columnPlantillaPrestacion6 = New Global.System.Data.DataColumn("PlantillaPrestacion6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantillaPrestacion6)
            Me.columnPlantillaPrestacion7 = New Global.System.Data.DataColumn("PlantillaPrestacion7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantillaPrestacion7)
            Me.columnPlantillaPrestacion8 = New Global.System.Data.DataColumn("PlantillaPrestacion8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantillaPrestacion8)
            Me.columnPlantillaPrestacion9 = New Global.System.Data.DataColumn("PlantillaPrestacion9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantillaPrestacion9)
            Me.columnPlantillaPrestacion10 = New Global.System.Data.DataColumn("PlantillaPrestacion10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantillaPrestacion10)
            Me.columnPlantillaSDI = New Global.System.Data.DataColumn("PlantillaSDI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantillaSDI)
            Me.columnRelojNumSuc = New Global.System.Data.DataColumn("RelojNumSuc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelojNumSuc)
            Me.columnESTATUS_CONT_PRIMA_SEGURO_SOCIAL = New Global.System.Data.DataColumn("ESTATUS_CONT_PRIMA_SEGURO_SOCIAL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESTATUS_CONT_PRIMA_SEGURO_SOCIAL)
            Me.columnGS_WORK_ID_CONTROL_ACCESO = New Global.System.Data.DataColumn("GS_WORK_ID_CONTROL_ACCESO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGS_WORK_ID_CONTROL_ACCESO)
            Me.columnGS_WORK_ID_CONTENEDOR = New Global.System.Data.DataColumn("GS_WORK_ID_CONTENEDOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGS_WORK_ID_CONTENEDOR)
            Me.columnGS_WORK_ID_CITACIONES = New Global.System.Data.DataColumn("GS_WORK_ID_CITACIONES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGS_WORK_ID_CITACIONES)
            Me.columnGS_WORK_ID_EVALUACIONES = New Global.System.Data.DataColumn("GS_WORK_ID_EVALUACIONES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGS_WORK_ID_EVALUACIONES)
            Me.columnGS_WORK_ID_RRHH = New Global.System.Data.DataColumn("GS_WORK_ID_RRHH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGS_WORK_ID_RRHH)
            Me.columnGS_WORK_ID_VIAJES = New Global.System.Data.DataColumn("GS_WORK_ID_VIAJES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGS_WORK_ID_VIAJES)
            Me.columnGS_WORK_ID_ASISTENCIAS = New Global.System.Data.DataColumn("GS_WORK_ID_ASISTENCIAS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGS_WORK_ID_ASISTENCIAS)
            Me.columnFECHA_INICIO_PRIMA_SEGURO_SOCIAL = New Global.System.Data.DataColumn("FECHA_INICIO_PRIMA_SEGURO_SOCIAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA_INICIO_PRIMA_SEGURO_SOCIAL)
            Me.columnFECHA_TERMINO_PRIMA_SEGURO_SOCIAL = New Global.System.Data.DataColumn("FECHA_TERMINO_PRIMA_SEGURO_SOCIAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA_TERMINO_PRIMA_SEGURO_SOCIAL)
            Me.columnESTATUS_FINIQUITO = New Global.System.Data.DataColumn("ESTATUS_FINIQUITO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESTATUS_FINIQUITO)
            Me.columnID_RELOJ_CHECADOR_USUARIO = New Global.System.Data.DataColumn("ID_RELOJ_CHECADOR_USUARIO", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_RELOJ_CHECADOR_USUARIO)
            Me.columnESTATUS_SUCURSAL = New Global.System.Data.DataColumn("ESTATUS_SUCURSAL", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESTATUS_SUCURSAL)
            Me.columnESTATUS_INICIO_FORMULA_DE_FINANCIAMIENTO = New Global.System.Data.DataColumn("ESTATUS_INICIO_FORMULA_DE_FINANCIAMIENTO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESTATUS_INICIO_FORMULA_DE_FINANCIAMIENTO)
            Me.columnTARJETA_DE_CREDITO_INTERESES = New Global.System.Data.DataColumn("TARJETA_DE_CREDITO_INTERESES", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTARJETA_DE_CREDITO_INTERESES)
            Me.columnSUELDO_DIARIO = New Global.System.Data.DataColumn("SUELDO_DIARIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUELDO_DIARIO)
            Me.columnSUELDO_MENSUAL = New Global.System.Data.DataColumn("SUELDO_MENSUAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUELDO_MENSUAL)
            Me.columnESTATUS_REPARTO_PTU = New Global.System.Data.DataColumn("ESTATUS_REPARTO_PTU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESTATUS_REPARTO_PTU)
            Me.columnFECHA_INICIO_CARGO = New Global.System.Data.DataColumn("FECHA_INICIO_CARGO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA_INICIO_CARGO)
            Me.columnFECHA_TERMINO_CARGO = New Global.System.Data.DataColumn("FECHA_TERMINO_CARGO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA_TERMINO_CARGO)
            Me.columnESTATUS_ARCHIVO = New Global.System.Data.DataColumn("ESTATUS_ARCHIVO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESTATUS_ARCHIVO)
            Me.columnESTATUS_SITUACION = New Global.System.Data.DataColumn("ESTATUS_SITUACION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESTATUS_SITUACION)
            Me.columnFECHA_NOTA_PERIODO_ACTIVIDAD = New Global.System.Data.DataColumn("FECHA_NOTA_PERIODO_ACTIVIDAD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA_NOTA_PERIODO_ACTIVIDAD)
            Me.columnNOTA_PERIODO_ACTIVIDAD = New Global.System.Data.DataColumn("NOTA_PERIODO_ACTIVIDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTA_PERIODO_ACTIVIDAD)
            Me.columnID_CONTADOR_DOCUMENTO_DESTINO = New Global.System.Data.DataColumn("ID_CONTADOR_DOCUMENTO_DESTINO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_CONTADOR_DOCUMENTO_DESTINO)
            Me.columnID_CONTADOR_DOCUMENTO_ORIGEN = New Global.System.Data.DataColumn("ID_CONTADOR_DOCUMENTO_ORIGEN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_CONTADOR_DOCUMENTO_ORIGEN)
            Me.columnNOTA_CONTADOR_DOCUMENTO_DESTINO = New Global.System.Data.DataColumn("NOTA_CONTADOR_DOCUMENTO_DESTINO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTA_CONTADOR_DOCUMENTO_DESTINO)
            Me.columnNOTA_CONTADOR_DOCUMENTO_ORIGEN = New Global.System.Data.DataColumn("NOTA_CONTADOR_DOCUMENTO_ORIGEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTA_CONTADOR_DOCUMENTO_ORIGEN)
            Me.columnNOMBRE_COMPLETO_EMPLEADO = New Global.System.Data.DataColumn("NOMBRE_COMPLETO_EMPLEADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_COMPLETO_EMPLEADO)
            Me.columnNOMBRE_CONTADOR_DOCUMENTO_DESTINO = New Global.System.Data.DataColumn("NOMBRE_CONTADOR_DOCUMENTO_DESTINO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_CONTADOR_DOCUMENTO_DESTINO)
            Me.columnNOMBRE_CONTADOR_DOCUMENTO_ORIGEN = New Global.System.Data.DataColumn("NOMBRE_CONTADOR_DOCUMENTO_ORIGEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_CONTADOR_DOCUMENTO_ORIGEN)
            Me.columnNOMBRE_COMERCIAL = New Global.System.Data.DataColumn("NOMBRE_COMERCIAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_COMERCIAL)
            Me.columnNOMBRE_EMPRESA = New Global.System.Data.DataColumn("NOMBRE_EMPRESA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_EMPRESA)
            Me.columnNOMBRE_JERARQUIA = New Global.System.Data.DataColumn("NOMBRE_JERARQUIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_JERARQUIA)
            Me.columnNOMBRE_SUCURSAL = New Global.System.Data.DataColumn("NOMBRE_SUCURSAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_SUCURSAL)
            Me.columnOBSERVACION = New Global.System.Data.DataColumn("OBSERVACION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBSERVACION)
            Me.columnOBSERVACION_INDICADOR = New Global.System.Data.DataColumn("OBSERVACION_INDICADOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBSERVACION_INDICADOR)
            Me.columnORIGEN = New Global.System.Data.DataColumn("ORIGEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORIGEN)
            Me.columnPROTECCION_RIESGO = New Global.System.Data.DataColumn("PROTECCION_RIESGO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROTECCION_RIESGO)
            Me.columnREFERENCIA = New Global.System.Data.DataColumn("REFERENCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREFERENCIA)
            Me.columnREFERENCIA_CONTADOR = New Global.System.Data.DataColumn("REFERENCIA_CONTADOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREFERENCIA_CONTADOR)
            Me.columnSERIE_DOCUMENTO = New Global.System.Data.DataColumn("SERIE_DOCUMENTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERIE_DOCUMENTO)
            Me.columnSUELDO_NOMINAL = New Global.System.Data.DataColumn("SUELDO_NOMINAL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUELDO_NOMINAL)
            Me.columnSUELDO_REEMBOLSADO = New Global.System.Data.DataColumn("SUELDO_REEMBOLSADO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUELDO_REEMBOLSADO)
            Me.columnSUELDO_SOCIAL = New Global.System.Data.DataColumn("SUELDO_SOCIAL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUELDO_SOCIAL)
            Me.columnTOTAL_BRUTO = New Global.System.Data.DataColumn("TOTAL_BRUTO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_BRUTO)
            Me.columnTOTAL_COBRADO = New Global.System.Data.DataColumn("TOTAL_COBRADO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_COBRADO)
            Me.columnTOTAL_COMISIONES = New Global.System.Data.DataColumn("TOTAL_COMISIONES", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_COMISIONES)
            Me.columnTOTAL_DESCUENTOS = New Global.System.Data.DataColumn("TOTAL_DESCUENTOS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_DESCUENTOS)
            Me.columnTOTAL_INGRESOS = New Global.System.Data.DataColumn("TOTAL_INGRESOS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_INGRESOS)
            Me.columnTOTAL_NETO = New Global.System.Data.DataColumn("TOTAL_NETO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_NETO)
            Me.columnTOTAL_POR_COBRAR = New Global.System.Data.DataColumn("TOTAL_POR_COBRAR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_POR_COBRAR)
            Me.columnUSA_ACCION_DISCIPLINARIA = New Global.System.Data.DataColumn("USA_ACCION_DISCIPLINARIA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSA_ACCION_DISCIPLINARIA)
            Me.columnUSA_CALBOFICIO_MASIVO = New Global.System.Data.DataColumn("USA_CALBOFICIO_MASIVO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSA_CALBOFICIO_MASIVO)
            Me.columnUSA_CARGO = New Global.System.Data.DataColumn("USA_CARGO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSA_CARGO)
            Me.columnUSA_COBRO_PREVENTIVO = New Global.System.Data.DataColumn("USA_COBRO_PREVENTIVO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSA_COBRO_PREVENTIVO)
            Me.columnUSA_COMISION = New Global.System.Data.DataColumn("USA_COMISION", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSA_COMISION)
            Me.columnUSA_DESCUENTO_PRESTAMO = New Global.System.Data.DataColumn("USA_DESCUENTO_PRESTAMO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSA_DESCUENTO_PRESTAMO)
            Me.columnUSA_HORA_EXTRA = New Global.System.Data.DataColumn("USA_HORA_EXTRA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSA_HORA_EXTRA)
            Me.columnUSA_MARCACION = New Global.System.Data.DataColumn("USA_MARCACION", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSA_MARCACION)
            Me.columnUSA_OTRO_DESCUENTO = New Global.System.Data.DataColumn("USA_OTRO_DESCUENTO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSA_OTRO_DESCUENTO)
            Me.columnUSA_OTRO_INGRESO = New Global.System.Data.DataColumn("USA_OTRO_INGRESO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSA_OTRO_INGRESO)
            Me.columnVICERRECTORADO = New Global.System.Data.DataColumn("VICERRECTORADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVICERRECTORADO)
            Me.columnVICERRECTORADO_CONTADOR = New Global.System.Data.DataColumn("VICERRECTORADO_CONTADOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVICERRECTORADO_CONTADOR)
            Me.columnVICERRECTORADO_DESIGNACION = New Global.System.Data.DataColumn("VICERRECTORADO_DESIGNACION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVICERRECTORADO_DESIGNACION)
            Me.columnVIGENTE = New Global.System.Data.DataColumn("VIGENTE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIGENTE)
            Me.columnVALOR_ACUMULADO = New Global.System.Data.DataColumn("VALOR_ACUMULADO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVALOR_ACUMULADO)
            Me.columnVALOR_INICIAL = New Global.System.Data.DataColumn("VALOR_INICIAL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVALOR_INICIAL)
            Me.columnVIGENCIA_APROBACION = New Global.System.Data.DataColumn("VIGENCIA_APROBACION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIGENCIA_APROBACION)
            Me.columnVIGENCIA_INACTIVACION = New Global.System.Data.DataColumn("VIGENCIA_INACTIVACION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIGENCIA_INACTIVACION)
            Me.columnEMPL_TPIA = New Global.System.Data.DataColumn("EMPL_TPIA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_TPIA)
            Me.columnEMPL_TPCN = New Global.System.Data.DataColumn("EMPL_TPCN", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_TPCN)
            Me.columnEMPL_RFC = New Global.System.Data.DataColumn("EMPL_RFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_RFC)
            Me.columnEMPL_NSOC = New Global.System.Data.DataColumn("EMPL_NSOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_NSOC)
            Me.columnEMPL_CURP = New Global.System.Data.DataColumn("EMPL_CURP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_CURP)
            Me.columnEMPL_ESCV = New Global.System.Data.DataColumn("EMPL_ESCV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_ESCV)
            Me.columnEMPL_GNRO = New Global.System.Data.DataColumn("EMPL_GNRO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_GNRO)
            Me.columnEMPL_CVPS = New Global.System.Data.DataColumn("EMPL_CVPS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_CVPS)
            Me.columnEMPL_MDCT = New Global.System.Data.DataColumn("EMPL_MDCT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_MDCT)
            Me.columnEMPL_MOVS = New Global.System.Data.DataColumn("EMPL_MOVS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_MOVS)
            Me.columnEMPL_ALMC = New Global.System.Data.DataColumn("EMPL_ALMC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_ALMC)
            Me.columnEMPL_CTBL = New Global.System.Data.DataColumn("EMPL_CTBL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_CTBL)
            Me.columnEMPL_INFL = New Global.System.Data.DataColumn("EMPL_INFL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_INFL)
            Me.columnEMPL_PUNV = New Global.System.Data.DataColumn("EMPL_PUNV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_PUNV)
            Me.columnEMPL_SSVC = New Global.System.Data.DataColumn("EMPL_SSVC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_SSVC)
            Me.columnEMPL_CRSS = New Global.System.Data.DataColumn("EMPL_CRSS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_CRSS)
            Me.columnEMPL_CAEX = New Global.System.Data.DataColumn("EMPL_CAEX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_CAEX)
            Me.columnEMPL_TELF = New Global.System.Data.DataColumn("EMPL_TELF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_TELF)
            Me.columnEMPL_VCNT = New Global.System.Data.DataColumn("EMPL_VCNT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_VCNT)
            Me.columnEMPL_ANTS = New Global.System.Data.DataColumn("EMPL_ANTS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_ANTS)
            Me.columnEMPL_LTMI = New Global.System.Data.DataColumn("EMPL_LTMI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_LTMI)
            Me.columnEMPL_ALTR = New Global.System.Data.DataColumn("EMPL_ALTR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_ALTR)
            Me.columnEMPL_PRVH = New Global.System.Data.DataColumn("EMPL_PRVH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_PRVH)
            Me.columnEMPL_BNCR = New Global.System.Data.DataColumn("EMPL_BNCR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_BNCR)
            Me.columnEMPL_LBRF = New Global.System.Data.DataColumn("EMPL_LBRF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_LBRF)
            Me.columnEMPL_NMOV = New Global.System.Data.DataColumn("EMPL_NMOV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_NMOV)
            Me.columnEMPL_ESCL = New Global.System.Data.DataColumn("EMPL_ESCL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_ESCL)
            Me.columnEMPL_BNVL = New Global.System.Data.DataColumn("EMPL_BNVL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_BNVL)
            Me.columnEMPL_TPPG = New Global.System.Data.DataColumn("EMPL_TPPG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_TPPG)
            Me.columnEMPL_CGPT = New Global.System.Data.DataColumn("EMPL_CGPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_CGPT)
            Me.columnEMPL_LPGN = New Global.System.Data.DataColumn("EMPL_LPGN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_LPGN)
            Me.columnEMPL_SALT = New Global.System.Data.DataColumn("EMPL_SALT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_SALT)
            Me.columnEMPL_HRIO = New Global.System.Data.DataColumn("EMPL_HRIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_HRIO)
            Me.columnEMPL_CTPR = New Global.System.Data.DataColumn("EMPL_CTPR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_CTPR)
            Me.columnEMPL_TPSG = New Global.System.Data.DataColumn("EMPL_TPSG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_TPSG)
            Me.columnEMPL_PLGP = New Global.System.Data.DataColumn("EMPL_PLGP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_PLGP)
            Me.columnEMPL_CAEM = New Global.System.Data.DataColumn("EMPL_CAEM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_CAEM)
            Me.columnEMPL_CTSB = New Global.System.Data.DataColumn("EMPL_CTSB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_CTSB)
            Me.columnEMPL_CTNN = New Global.System.Data.DataColumn("EMPL_CTNN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_CTNN)
            Me.columnEMPL_FOTO = New Global.System.Data.DataColumn("EMPL_FOTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_FOTO)
            Me.columnEMPL_PSDD = New Global.System.Data.DataColumn("EMPL_PSDD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_PSDD)
            Me.columnEMPL_CUNT = New Global.System.Data.DataColumn("EMPL_CUNT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_CUNT)
            Me.columnEMPL_CTFL = New Global.System.Data.DataColumn("EMPL_CTFL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_CTFL)
            Me.columnEMPL_VLCS = New Global.System.Data.DataColumn("EMPL_VLCS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_VLCS)
            Me.columnEMPL_DTAP = New Global.System.Data.DataColumn("EMPL_DTAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_DTAP)
            Me.columnEMPL_DTNC = New Global.System.Data.DataColumn("EMPL_DTNC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_DTNC)
            Me.columnEMPL_CTFB = New Global.System.Data.DataColumn("EMPL_CTFB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_CTFB)
            Me.columnEMPL_FTNC = New Global.System.Data.DataColumn("EMPL_FTNC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_FTNC)
            Me.columnEMPL_BTME = New Global.System.Data.DataColumn("EMPL_BTME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPL_BTME)
            Me.columnempl_nombre = New Global.System.Data.DataColumn("empl_nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnempl_nombre)
            Me.columnempl_apellido = New Global.System.Data.DataColumn("empl_apellido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnempl_apellido)
            Me.columnempl_sexo = New Global.System.Data.DataColumn("empl_sexo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnempl_sexo)
            Me.columnempl_fecha_nac = New Global.System.Data.DataColumn("empl_fecha_nac", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnempl_fecha_nac)
            Me.columnempl_lugar_nac = New Global.System.Data.DataColumn("empl_lugar_nac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnempl_lugar_nac)
            Me.columnempl_estado_civil = New Global.System.Data.DataColumn("empl_estado_civil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnempl_estado_civil)
            Me.columnempl_ci = New Global.System.Data.DataColumn("empl_ci", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnempl_ci)
            Me.columnempl_ci_fecha_emision = New Global.System.Data.DataColumn("empl_ci_fecha_emision", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnempl_ci_fecha_emision)
            Me.columnempl_ci_fecha_vto = New Global.System.Data.DataColumn("empl_ci_fecha_vto", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnempl_ci_fecha_vto)
            Me.columnEmployeeDate04 = New Global.System.Data.DataColumn("EmployeeDate04", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeDate04)
            Me.columnEmployeeDate05 = New Global.System.Data.DataColumn("EmployeeDate05", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeDate05)
            Me.columnEmployeeDate06 = New Global.System.Data.DataColumn("EmployeeDate06", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeDate06)
            Me.columnEmployeeDate07 = New Global.System.Data.DataColumn("EmployeeDate07", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeDate07)
            Me.columnEmployeeDate08 = New Global.System.Data.DataColumn("EmployeeDate08", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeDate08)
            Me.columnEmployeeDate09 = New Global.System.Data.DataColumn("EmployeeDate09", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeDate09)
            Me.columnEmployeeDate10 = New Global.System.Data.DataColumn("EmployeeDate10", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeDate10)
            Me.columnEmployeeDate11 = New Global.System.Data.DataColumn("EmployeeDate11", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeDate11)
            Me.columnEmployeeAmount01 = New Global.System.Data.DataColumn("EmployeeAmount01", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeAmount01)
            Me.columnEmployeeAmount02 = New Global.System.Data.DataColumn("EmployeeAmount02", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeAmount02)
            Me.columnEmployeeText07 = New Global.System.Data.DataColumn("EmployeeText07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeText07)
            Me.columnEmployeeText08 = New Global.System.Data.DataColumn("EmployeeText08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeText08)
            Me.columnEmployeeText09 = New Global.System.Data.DataColumn("EmployeeText09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeText09)
            Me.columnEmployeeNumber01 = New Global.System.Data.DataColumn("EmployeeNumber01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeNumber01)
            Me.columnEmployeeNumber02 = New Global.System.Data.DataColumn("EmployeeNumber02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeNumber02)
            Me.columnEmployeeText10 = New Global.System.Data.DataColumn("EmployeeText10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeText10)
            Me.columnEmployeeText11 = New Global.System.Data.DataColumn("EmployeeText11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeText11)
            Me.columnEmployeeNumber03 = New Global.System.Data.DataColumn("EmployeeNumber03", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeNumber03)
            Me.columnEmployeeText12 = New Global.System.Data.DataColumn("EmployeeText12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeText12)
            Me.columnEmployeeText13 = New Global.System.Data.DataColumn("EmployeeText13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeText13)
            Me.columnEmployeeAmount03 = New Global.System.Data.DataColumn("EmployeeAmount03", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeAmount03)
            Me.columnEmployeeAmount04 = New Global.System.Data.DataColumn("EmployeeAmount04", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeAmount04)
            Me.columnEmployeeAmount05 = New Global.System.Data.DataColumn("EmployeeAmount05", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeAmount05)
            Me.columnEmployeeAmount06 = New Global.System.Data.DataColumn("EmployeeAmount06", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeAmount06)
            Me.columnEmployeeAmount07 = New Global.System.Data.DataColumn("EmployeeAmount07", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeAmount07)
            Me.columnEmployeeAmount08 = New Global.System.Data.DataColumn("EmployeeAmount08", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeAmount08)
            Me.columnEmployeeAmount09 = New Global.System.Data.DataColumn("EmployeeAmount09", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeAmount09)
            Me.columnEmployeeAmount10 = New Global.System.Data.DataColumn("EmployeeAmount10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeAmount10)
            Me.columnEmployeeAmount11 = New Global.System.Data.DataColumn("EmployeeAmount11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeAmount11)
            Me.columnEmployeeAmount12 = New Global.System.Data.DataColumn("EmployeeAmount12", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeAmount12)
            Me.columnEmployeeAmount13 = New Global.System.Data.DataColumn("EmployeeAmount13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeAmount13)
            Me.columnEmployeeNumber04 = New Global.System.Data.DataColumn("EmployeeNumber04", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeNumber04)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDEmpleado}, true))
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmployeeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmployeeRow)
        End Function
    End Class
    
    Partial Public NotInheritable Class EmployeeRow
        
        'The employee's key, as EmployeeShiftForm reads it.
        Public ReadOnly Property ID() As Integer
            Get
                Return CType(Me(Me.tableRRHH_EMPLEADOS.IDEmpleadoColumn),Integer)
            End Get
        End Property
    End Class
    
    Partial Public Class RRHH_PrestamosDataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "RRHH_Prestamos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDPrestamoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDPrestamo
            End Get
        End Property
        
        Public ReadOnly Property NumeroPrestamoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroPrestamo
            End Get
        End Property
        
        Public ReadOnly Property OtorganteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtorgante
            End Get
        End Property
        
        Public ReadOnly Property FechaInicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaInicio
            End Get
        End Property
        
        Public ReadOnly Property FechaFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaFinal
            End Get
        End Property
        
        Public ReadOnly Property ImportePrestamoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportePrestamo
            End Get
        End Property
        
        Public ReadOnly Property NumeroPagosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroPagos
            End Get
        End Property
        
        Public ReadOnly Property ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivo
            End Get
        End Property
        
        Public ReadOnly Property ImporteDescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteDescuento
            End Get
        End Property
        
        Public ReadOnly Property IDEmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDEmpleado
            End Get
        End Property
        
        Public ReadOnly Property NumSucColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumSuc
            End Get
        End Property
        
        Public ReadOnly Property AreaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea
            End Get
        End Property
        
        Public ReadOnly Property IDPuestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDPuesto
            End Get
        End Property
        
        Public ReadOnly Property ImporteDescuentoDiarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteDescuentoDiario
            End Get
        End Property
        
        Public ReadOnly Property IDEmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDEmpresa
            End Get
        End Property
        
        Public ReadOnly Property IDJornadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDJornada
            End Get
        End Property
        
        Public ReadOnly Property OficioAutorizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOficioAutorizacion
            End Get
        End Property
        
        Public ReadOnly Property AutorizadoPorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutorizadoPor
            End Get
        End Property
        
        Public ReadOnly Property FechaAutorizadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaAutorizado
            End Get
        End Property
        
        Public ReadOnly Property CreatedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedBy
            End Get
        End Property
        
        Public ReadOnly Property CreatedTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedTime
            End Get
        End Property
        
        Public ReadOnly Property IDPrestacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDPrestacion
            End Get
        End Property
        
        Public ReadOnly Property ImporteAdicionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteAdicional
            End Get
        End Property
        
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property
        
        Public ReadOnly Property UUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUUID
            End Get
        End Property
        
        Public ReadOnly Property CuentaAbonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuentaAbono
            End Get
        End Property
        
        Public ReadOnly Property IsPrestamoInternoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPrestamoInterno
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As LoanRow
            Get
                Return CType(Me.Rows(index),LoanRow)
            End Get
        End Property
        
        Public Event RRHH_PrestamosRowChanging As RRHH_PrestamosRowChangeEventHandler
        
        Public Event RRHH_PrestamosRowChanged As RRHH_PrestamosRowChangeEventHandler
        
        Public Event RRHH_PrestamosRowDeleting As RRHH_PrestamosRowChangeEventHandler
        
        Public Event RRHH_PrestamosRowDeleted As RRHH_PrestamosRowChangeEventHandler
    End Class
    
    Public Delegate Sub RRHH_PrestamosRowChangeEventHandler(ByVal sender As Object, ByVal e As RRHH_PrestamosRowChangeEvent)
    
    Public NotInheritable Class RRHH_PrestamosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LoanRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As LoanRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As LoanRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class EmpleadosEnPlantillaDataTable
        
        Friend Sub InitVars()
            Me.columnIDNomina = MyBase.Columns("IDNomina")
            Me.columnIDEmpleado = MyBase.Columns("IDEmpleado")
            Me.columnClasificacion1 = MyBase.Columns("Clasificacion1")
            Me.columnIDNominaDetalle = MyBase.Columns("IDNominaDetalle")
            Me.columnIDNominaInfo = MyBase.Columns("IDNominaInfo")
            Me.columnNombrePuesto = MyBase.Columns("NombrePuesto")
            Me.columnNombreArea = MyBase.Columns("NombreArea")
            Me.columnNombreSucursal = MyBase.Columns("NombreSucursal")
            Me.columnIDJornada = MyBase.Columns("IDJornada")
        End Sub
        
        Private Sub InitClass()
            Me.columnIDNomina = New Global.System.Data.DataColumn("IDNomina", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDNomina)
            Me.columnIDEmpleado = New Global.System.Data.DataColumn("IDEmpleado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDEmpleado)
            Me.columnClasificacion1 = New Global.System.Data.DataColumn("Clasificacion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasificacion1)
            Me.columnIDNominaDetalle = New Global.System.Data.DataColumn("IDNominaDetalle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDNominaDetalle)
            Me.columnIDNominaInfo = New Global.System.Data.DataColumn("IDNominaInfo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDNominaInfo)
            Me.columnNombrePuesto = New Global.System.Data.DataColumn("NombrePuesto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombrePuesto)
            Me.columnNombreArea = New Global.System.Data.DataColumn("NombreArea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreArea)
            Me.columnNombreSucursal = New Global.System.Data.DataColumn("NombreSucursal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreSucursal)
            Me.columnIDJornada = New Global.System.Data.DataColumn("IDJornada", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDJornada)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmpleadosEnPlantillaRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmpleadosEnPlantillaRow)
        End Function
    End Class
    
    Public Delegate Sub EmpleadosEnPlantillaRowChangeEventHandler(ByVal sender As Object, ByVal e As EmpleadosEnPlantillaRowChangeEvent)
    
    Public NotInheritable Class EmpleadosEnPlantillaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EmpleadosEnPlantillaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As EmpleadosEnPlantillaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As EmpleadosEnPlantillaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public NotInheritable Class EmpleadosEnPlantillaRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class BancosDataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Bancos"
            Me.BeginInit
            Me.InitColumns
            Me.EndInit
        End Sub
        
        Public ReadOnly Property CuentaBancariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuentaBancaria
            End Get
        End Property
        
        Public ReadOnly Property NombreBancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreBanco
            End Get
        End Property
        
        Public ReadOnly Property SaldoInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldoInicial
            End Get
        End Property
        
        Public ReadOnly Property IDEmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDEmpresa
            End Get
        End Property
        
        Public ReadOnly Property SubcuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubcuenta
            End Get
        End Property
        
        Public ReadOnly Property FechaSaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaSaldo
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnCuentaBancaria = MyBase.Columns("CuentaBancaria")
            Me.columnNombreBanco = MyBase.Columns("NombreBanco")
            Me.columnSaldoInicial = MyBase.Columns("SaldoInicial")
            Me.columnIDEmpresa = MyBase.Columns("IDEmpresa")
            Me.columnSubcuenta = MyBase.Columns("Subcuenta")
            Me.columnFechaSaldo = MyBase.Columns("FechaSaldo")
        End Sub
    End Class
    
    Public Delegate Sub BankRowChangeEventHandler(ByVal sender As Object, ByVal e As BankRowChangeEvent)
    
    Public NotInheritable Class BankRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As BankRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As BankRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As BankRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public NotInheritable Class BankRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Public Class SucursalesDataTable
        Inherits Global.System.Data.TypedTableBase(Of SucursalRow)
        
        Private columnGS_WORK_ID_RRHH As Global.System.Data.DataColumn
        
        Private columnGS_WORK_ID_CONTROL_ACCESO As Global.System.Data.DataColumn
        
        Private columnGS_WORK_ID_CONTENEDOR As Global.System.Data.DataColumn
        
        Private columnGS_WORK_ID_CITACIONES As Global.System.Data.DataColumn
        
        Private columnGS_WORK_ID_ASISTENCIAS As Global.System.Data.DataColumn
        
        Private columnGS_WORK_ID_EVALUACIONES As Global.System.Data.DataColumn
        
        Private columnGS_WORK_ID_VIAJES As Global.System.Data.DataColumn
        
        Private columnGS_WORK_ID_NOMINA As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Sucursales"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property GS_WORK_ID_RRHHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGS_WORK_ID_RRHH
            End Get
        End Property
        
        Public ReadOnly Property GS_WORK_ID_CONTROL_ACCESOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGS_WORK_ID_CONTROL_ACCESO
            End Get
        End Property
        
        Public ReadOnly Property GS_WORK_ID_CONTENEDORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGS_WORK_ID_CONTENEDOR
            End Get
        End Property
        
        Public ReadOnly Property GS_WORK_ID_CITACIONESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGS_WORK_ID_CITACIONES
            End Get
        End Property
        
        Public ReadOnly Property GS_WORK_ID_ASISTENCIASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGS_WORK_ID_ASISTENCIAS
            End Get
        End Property
        
        Public ReadOnly Property GS_WORK_ID_EVALUACIONESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGS_WORK_ID_EVALUACIONES
            End Get
        End Property
        
        Public ReadOnly Property GS_WORK_ID_VIAJESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGS_WORK_ID_VIAJES
            End Get
        End Property
        
        Public ReadOnly Property GS_WORK_ID_NOMINAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGS_WORK_ID_NOMINA
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As SucursalRow
            Get
                Return CType(Me.Rows(index),SucursalRow)
            End Get
        End Property
        
        Public Function NewSucursalRow() As SucursalRow
            Return CType(Me.NewRow,SucursalRow)
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SucursalesDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnGS_WORK_ID_RRHH = MyBase.Columns("GS_WORK_ID_RRHH")
            Me.columnGS_WORK_ID_CONTROL_ACCESO = MyBase.Columns("GS_WORK_ID_CONTROL_ACCESO")
            Me.columnGS_WORK_ID_CONTENEDOR = MyBase.Columns("GS_WORK_ID_CONTENEDOR")
            Me.columnGS_WORK_ID_CITACIONES = MyBase.Columns("GS_WORK_ID_CITACIONES")
            Me.columnGS_WORK_ID_ASISTENCIAS = MyBase.Columns("GS_WORK_ID_ASISTENCIAS")
            Me.columnGS_WORK_ID_EVALUACIONES = MyBase.Columns("GS_WORK_ID_EVALUACIONES")
            Me.columnGS_WORK_ID_VIAJES = MyBase.Columns("GS_WORK_ID_VIAJES")
            Me.columnGS_WORK_ID_NOMINA = MyBase.Columns("GS_WORK_ID_NOMINA")
        End Sub
        
        Private Sub InitClass()
            Me.columnGS_WORK_ID_RRHH = New Global.System.Data.DataColumn("GS_WORK_ID_RRHH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGS_WORK_ID_RRHH)
            Me.columnGS_WORK_ID_CONTROL_ACCESO = New Global.System.Data.DataColumn("GS_WORK_ID_CONTROL_ACCESO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGS_WORK_ID_CONTROL_ACCESO)
            Me.columnGS_WORK_ID_CONTENEDOR = New Global.System.Data.DataColumn("GS_WORK_ID_CONTENEDOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGS_WORK_ID_CONTENEDOR)
            Me.columnGS_WORK_ID_CITACIONES = New Global.System.Data.DataColumn("GS_WORK_ID_CITACIONES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGS_WORK_ID_CITACIONES)
            Me.columnGS_WORK_ID_ASISTENCIAS = New Global.System.Data.DataColumn("GS_WORK_ID_ASISTENCIAS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGS_WORK_ID_ASISTENCIAS)
            Me.columnGS_WORK_ID_EVALUACIONES = New Global.System.Data.DataColumn("GS_WORK_ID_EVALUACIONES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGS_WORK_ID_EVALUACIONES)
            Me.columnGS_WORK_ID_VIAJES = New Global.System.Data.DataColumn("GS_WORK_ID_VIAJES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGS_WORK_ID_VIAJES)
            Me.columnGS_WORK_ID_NOMINA = New Global.System.Data.DataColumn("GS_WORK_ID_NOMINA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGS_WORK_ID_NOMINA)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SucursalRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SucursalRow)
        End Function
    End Class
    
    Partial Public NotInheritable Class SucursalRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._sucursalesTable = CType(Me.Table,SucursalesDataTable)
        End Sub
    End Class
    
    Public Class EmpresasDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Empresas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmpresasDataTable()
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
    End Class
    
    Public Class RRHH_JornadasDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnIdJornada As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "RRHH_Jornadas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IdJornadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdJornada
            End Get
        End Property
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RRHH_JornadasDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnIdJornada = MyBase.Columns("IdJornada")
        End Sub
        
        Private Sub InitClass()
            Me.columnIdJornada = New Global.System.Data.DataColumn("IdJornada", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdJornada)
        End Sub
    End Class
    
    Public Class AreasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DepartmentRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Areas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As DepartmentRow
            Get
                Return CType(Me.Rows(index),DepartmentRow)
            End Get
        End Property
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AreasDataTable()
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DepartmentRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DepartmentRow)
        End Function
    End Class
    
    Public NotInheritable Class DepartmentRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Public Class RRHH_RegistrosPatronalesDataTable
        Inherits Global.System.Data.TypedTableBase(Of RegistrosPatronalesRow)
        
        Private columnIdRegistroPatronal As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "RRHH_RegistrosPatronales"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IdRegistroPatronalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdRegistroPatronal
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As RegistrosPatronalesRow
            Get
                Return CType(Me.Rows(index),RegistrosPatronalesRow)
            End Get
        End Property
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RRHH_RegistrosPatronalesDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnIdRegistroPatronal = MyBase.Columns("IdRegistroPatronal")
        End Sub
        
        Private Sub InitClass()
            Me.columnIdRegistroPatronal = New Global.System.Data.DataColumn("IdRegistroPatronal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdRegistroPatronal)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RegistrosPatronalesRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RegistrosPatronalesRow)
        End Function
    End Class
    
    Public NotInheritable Class RegistrosPatronalesRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Public Class RRHH_SalariosMinimosDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnIdSalarioMinimo As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "RRHH_SalariosMinimos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IdSalarioMinimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdSalarioMinimo
            End Get
        End Property
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RRHH_SalariosMinimosDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnIdSalarioMinimo = MyBase.Columns("IdSalarioMinimo")
        End Sub
        
        Private Sub InitClass()
            Me.columnIdSalarioMinimo = New Global.System.Data.DataColumn("IdSalarioMinimo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdSalarioMinimo)
        End Sub
    End Class
    
    Public Class RRHH_PuestosDataTable
        Inherits Global.System.Data.TypedTableBase(Of JobRow)
        
        Private columnIdPuesto As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "RRHH_Puestos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IdPuestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdPuesto
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As JobRow
            Get
                Return CType(Me.Rows(index),JobRow)
            End Get
        End Property
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RRHH_PuestosDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnIdPuesto = MyBase.Columns("IdPuesto")
        End Sub
        
        Private Sub InitClass()
            Me.columnIdPuesto = New Global.System.Data.DataColumn("IdPuesto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdPuesto)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JobRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JobRow)
        End Function
    End Class
    
    Public NotInheritable Class JobRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Public Class RRHH_TablasImpuestosDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnIdJornada As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "RRHH_TablasImpuestos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IdJornadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdJornada
            End Get
        End Property
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RRHH_TablasImpuestosDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnIdJornada = MyBase.Columns("IdJornada")
        End Sub
        
        Private Sub InitClass()
            Me.columnIdJornada = New Global.System.Data.DataColumn("IdJornada", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdJornada)
        End Sub
    End Class
    
End Class
End Namespace
