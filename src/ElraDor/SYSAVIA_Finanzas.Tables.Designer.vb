Namespace ElraDor
Partial Public Class SYSAVIA_Finanzas
    Inherits Global.System.Data.DataSet
    
    Private tableClientes As ClientesDataTable
    
    Private tableFIN_Creditos As FIN_CreditosDataTable
    
    Private tableFIN_Creditos_Asignacion As FIN_Creditos_AsignacionDataTable
    
    Private tableFIN_Creditos_Devengamientos As FIN_Creditos_DevengamientosDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Clientes() As ClientesDataTable
        Get
            Return Me.tableClientes
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property FIN_Creditos() As FIN_CreditosDataTable
        Get
            Return Me.tableFIN_Creditos
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property FIN_Creditos_Asignacion() As FIN_Creditos_AsignacionDataTable
        Get
            Return Me.tableFIN_Creditos_Asignacion
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property FIN_Creditos_Devengamientos() As FIN_Creditos_DevengamientosDataTable
        Get
            Return Me.tableFIN_Creditos_Devengamientos
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "SYSAVIA_Finanzas"
        Me.tableClientes = New ClientesDataTable()
        MyBase.Tables.Add(Me.tableClientes)
        Me.tableFIN_Creditos = New FIN_CreditosDataTable()
        MyBase.Tables.Add(Me.tableFIN_Creditos)
        Me.tableFIN_Creditos_Asignacion = New FIN_Creditos_AsignacionDataTable()
        MyBase.Tables.Add(Me.tableFIN_Creditos_Asignacion)
        Me.tableFIN_Creditos_Devengamientos = New FIN_Creditos_DevengamientosDataTable()
        MyBase.Tables.Add(Me.tableFIN_Creditos_Devengamientos)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableClientes = CType(MyBase.Tables("Clientes"),ClientesDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableClientes) Is Nothing)) Then
            Me.tableClientes.InitVars()
        End If
        Me.tableFIN_Creditos = CType(MyBase.Tables("FIN_Creditos"),FIN_CreditosDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableFIN_Creditos) Is Nothing)) Then
            Me.tableFIN_Creditos.InitVars()
        End If
        Me.tableFIN_Creditos_Asignacion = CType(MyBase.Tables("FIN_Creditos_Asignacion"),FIN_Creditos_AsignacionDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableFIN_Creditos_Asignacion) Is Nothing)) Then
            Me.tableFIN_Creditos_Asignacion.InitVars()
        End If
        Me.tableFIN_Creditos_Devengamientos = CType(MyBase.Tables("FIN_Creditos_Devengamientos"),FIN_Creditos_DevengamientosDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableFIN_Creditos_Devengamientos) Is Nothing)) Then
            Me.tableFIN_Creditos_Devengamientos.InitVars()
        End If
    End Sub

    Partial Public Class ClientesDataTable
        
        Private columncnctid As Global.System.Data.DataColumn
        
        Private columncnctNumero As Global.System.Data.DataColumn
        
        Private columncnctGrupo As Global.System.Data.DataColumn
        
        Private columncnctTipo As Global.System.Data.DataColumn
        
        Private columncnctActivo As Global.System.Data.DataColumn
        
        Private columncnctFecha As Global.System.Data.DataColumn
        
        Private columncnctSaldo As Global.System.Data.DataColumn
        
        Private columncnctMoneda As Global.System.Data.DataColumn
        
        Private columncnctPlazo As Global.System.Data.DataColumn
        
        Private columncnctDuns As Global.System.Data.DataColumn
        
        Private columncnctMargen As Global.System.Data.DataColumn
        
        Private columnsucdNombre As Global.System.Data.DataColumn
        
        Private columncnctMovil As Global.System.Data.DataColumn
        
        Private columncnctTelefono As Global.System.Data.DataColumn
        
        Private columncnctEmail As Global.System.Data.DataColumn
        
        Private columncnctWeb As Global.System.Data.DataColumn
        
        Private columncnctDomicilio As Global.System.Data.DataColumn
        
        Private columncnctFactura As Global.System.Data.DataColumn
        
        Private columncnctTipoVenta As Global.System.Data.DataColumn
        
        Private columncnctNacional As Global.System.Data.DataColumn
        
        Private columncnctCiudad As Global.System.Data.DataColumn
        
        Private columncnctProvincia As Global.System.Data.DataColumn
        
        Private columncnctPais As Global.System.Data.DataColumn
        
        Private columnsucdDireccion As Global.System.Data.DataColumn
        
        Private columncnctLibrador As Global.System.Data.DataColumn
        
        Private columncnctSaldoAnterior As Global.System.Data.DataColumn
        
        Private columncnctSaldoActual As Global.System.Data.DataColumn
        
        Private columncnctLcrActual As Global.System.Data.DataColumn
        
        Private columncnctCreditoActual As Global.System.Data.DataColumn
        
        Private columncnctVtoLibranza As Global.System.Data.DataColumn
        
        Private columncnctVtoSeguro As Global.System.Data.DataColumn
        
        Private columncnctVtoLcr As Global.System.Data.DataColumn
        
        Private columncnctViajante As Global.System.Data.DataColumn
        
        Private columncnctCtaCte As Global.System.Data.DataColumn
        
        Private columncnctInhibido As Global.System.Data.DataColumn
        
        Private columncnctSujetoRetGan As Global.System.Data.DataColumn
        
        Private columncnctSujetoPercepGan As Global.System.Data.DataColumn
        
        Private columncnctIngBrutos As Global.System.Data.DataColumn
        
        Private columncnctAcRete As Global.System.Data.DataColumn
        
        Private columncnctAsent As Global.System.Data.DataColumn
        
        Private columncnctCodigoHeredado As Global.System.Data.DataColumn
        
        Private columncnctProveedorAsociado As Global.System.Data.DataColumn
        
        Private columncnctCodigoCliente As Global.System.Data.DataColumn
        
        Private columncnctViajanteZona As Global.System.Data.DataColumn
        
        Private columncnctViajanteSegmento As Global.System.Data.DataColumn
        
        Private columncnctLcrBalance As Global.System.Data.DataColumn
        
        Private columncnctImputacion As Global.System.Data.DataColumn
        
        Private columncnctUsaPrinterFiscal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Clientes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctNumero
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctGrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctGrupo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctTipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctTipo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctActivo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctFechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctFecha
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctSaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctSaldo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctMonedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctMoneda
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctPlazoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctPlazo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctDunsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctDuns
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctMargenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctMargen
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property sucdNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsucdNombre
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctMovilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctMovil
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctTelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctTelefono
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctEmail
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctWebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctWeb
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctDomicilioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctDomicilio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctFactura
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctTipoVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctTipoVenta
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctNacionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctNacional
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctCiudadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctCiudad
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctProvincia
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctPaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctPais
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property sucdDireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsucdDireccion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctLibradorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctLibrador
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctSaldoAnteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctSaldoAnterior
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctSaldoActualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctSaldoActual
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctLcrActualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctLcrActual
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctCreditoActualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctCreditoActual
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctVtoLibranzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctVtoLibranza
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctVtoSeguroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctVtoSeguro
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctVtoLcrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctVtoLcr
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctViajanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctViajante
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctCtaCteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctCtaCte
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctInhibidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctInhibido
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctSujetoRetGanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctSujetoRetGan
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctSujetoPercepGanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctSujetoPercepGan
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctIngBrutosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctIngBrutos
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctAcReteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctAcRete
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctAsentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctAsent
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctCodigoHeredadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctCodigoHeredado
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctProveedorAsociadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctProveedorAsociado
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctCodigoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctCodigoCliente
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctViajanteZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctViajanteZona
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctViajanteSegmentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctViajanteSegmento
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctLcrBalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctLcrBalance
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctImputacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctImputacion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property cnctUsaPrinterFiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncnctUsaPrinterFiscal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClientesRow2
            Get
                Return CType(Me.Rows(index),ClientesRow2)
            End Get
        End Property

        Public Event ClientesRowChanging As ClientesRowChangeEventHandler
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class FIN_CreditosDataTable
        Inherits Global.System.Data.TypedTableBase(Of CreditRow)
        
        Private columnktco_credito As Global.System.Data.DataColumn
        
        Private columnktco_tipo_persona As Global.System.Data.DataColumn
        
        Private columnkfecha_inicial As Global.System.Data.DataColumn
        
        Private columnkfecha_trabajo As Global.System.Data.DataColumn
        
        Private columnkfecha_final As Global.System.Data.DataColumn
        
        Private columnkclave As Global.System.Data.DataColumn
        
        Private columnkfolio As Global.System.Data.DataColumn
        
        Private columnkfecha_suscripcion As Global.System.Data.DataColumn
        
        Private columnkdepreciacion As Global.System.Data.DataColumn
        
        Private columnktasa As Global.System.Data.DataColumn
        
        Private columnkconcepto As Global.System.Data.DataColumn
        
        Private columnksaldo_actualizado As Global.System.Data.DataColumn
        
        Private columnkpago_morat As Global.System.Data.DataColumn
        
        Private columnkplazo_Pactado As Global.System.Data.DataColumn
        
        Private columnkpago_cuota As Global.System.Data.DataColumn
        
        Private columnkinteres_periodo As Global.System.Data.DataColumn
        
        Private columnkautorizado As Global.System.Data.DataColumn
        
        Private columnkactivo As Global.System.Data.DataColumn
        
        Private columnkcredito_con_interes As Global.System.Data.DataColumn
        
        Private columnkcta_contable As Global.System.Data.DataColumn
        
        Private columnkdecProveedor As Global.System.Data.DataColumn
        
        Private columnkpaga_interes As Global.System.Data.DataColumn
        
        Private columnkigncreditos As Global.System.Data.DataColumn
        
        Private columnkperiododepago As Global.System.Data.DataColumn
        
        Private columnksaldo_inicial As Global.System.Data.DataColumn
        
        Private columnktotal_pago As Global.System.Data.DataColumn
        
        Private columnkcapital_vivo As Global.System.Data.DataColumn
        
        Private columnktitular_activo As Global.System.Data.DataColumn
        
        Private columnktitular_modificado As Global.System.Data.DataColumn
        
        Private columnkludat As Global.System.Data.DataColumn
        
        Private columnkluhora As Global.System.Data.DataColumn
        
        Private columnkdescri_moneda As Global.System.Data.DataColumn
        
        Private columnkdescri_nomina As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FIN_Creditos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ktco_creditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnktco_credito
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ktco_tipo_personaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnktco_tipo_persona
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property kfecha_inicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkfecha_inicial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property kfecha_trabajoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkfecha_trabajo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property kfecha_finalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkfecha_final
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property kclaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkclave
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property kfolioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkfolio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property kfecha_suscripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkfecha_suscripcion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property kdepreciacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkdepreciacion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ktasaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnktasa
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property kconceptoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkconcepto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ksaldo_actualizadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnksaldo_actualizado
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property kpago_moratColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkpago_morat
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property kplazo_PactadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkplazo_Pactado
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property kpago_cuotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkpago_cuota
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property kinteres_periodoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkinteres_periodo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property kautorizadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkautorizado
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property kactivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkactivo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property kcredito_con_interesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkcredito_con_interes
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property kcta_contableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkcta_contable
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property kdecProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkdecProveedor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property kpaga_interesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkpaga_interes
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property kigncreditosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkigncreditos
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property kperiododepagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkperiododepago
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ksaldo_inicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnksaldo_inicial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ktotal_pagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnktotal_pago
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property kcapital_vivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkcapital_vivo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ktitular_activoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnktitular_activo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ktitular_modificadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnktitular_modificado
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property kludatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkludat
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property kluhoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkluhora
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property kdescri_monedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkdescri_moneda
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property kdescri_nominaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkdescri_nomina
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CreditRow
            Get
                Return CType(Me.Rows(index),CreditRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddFIN_CreditosRow(ByVal row As CreditRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFIN_CreditosRow() As CreditRow
            Return CType(Me.NewRow,CreditRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FIN_CreditosDataTable = CType(MyBase.Clone,FIN_CreditosDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FIN_CreditosDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnktco_credito = MyBase.Columns("ktco_credito")
            Me.columnktco_tipo_persona = MyBase.Columns("ktco_tipo_persona")
            Me.columnkfecha_inicial = MyBase.Columns("kfecha_inicial")
            Me.columnkfecha_trabajo = MyBase.Columns("kfecha_trabajo")
            Me.columnkfecha_final = MyBase.Columns("kfecha_final")
            Me.columnkclave = MyBase.Columns("kclave")
            Me.columnkfolio = MyBase.Columns("kfolio")
            Me.columnkfecha_suscripcion = MyBase.Columns("kfecha_suscripcion")
            Me.columnkdepreciacion = MyBase.Columns("kdepreciacion")
            Me.columnktasa = MyBase.Columns("ktasa")
            Me.columnkconcepto = MyBase.Columns("kconcepto")
            Me.columnksaldo_actualizado = MyBase.Columns("ksaldo_actualizado")
            Me.columnkpago_morat = MyBase.Columns("kpago_morat")
            Me.columnkplazo_Pactado = MyBase.Columns("kplazo_Pactado")
            Me.columnkpago_cuota = MyBase.Columns("kpago_cuota")
            Me.columnkinteres_periodo = MyBase.Columns("kinteres_periodo")
            Me.columnkautorizado = MyBase.Columns("kautorizado")
            Me.columnkactivo = MyBase.Columns("kactivo")
            Me.columnkcredito_con_interes = MyBase.Columns("kcredito_con_interes")
            Me.columnkcta_contable = MyBase.Columns("kcta_contable")
            Me.columnkdecProveedor = MyBase.Columns("kdecProveedor")
            Me.columnkpaga_interes = MyBase.Columns("kpaga_interes")
            Me.columnkigncreditos = MyBase.Columns("kigncreditos")
            Me.columnkperiododepago = MyBase.Columns("kperiododepago")
            Me.columnksaldo_inicial = MyBase.Columns("ksaldo_inicial")
            Me.columnktotal_pago = MyBase.Columns("ktotal_pago")
            Me.columnkcapital_vivo = MyBase.Columns("kcapital_vivo")
            Me.columnktitular_activo = MyBase.Columns("ktitular_activo")
            Me.columnktitular_modificado = MyBase.Columns("ktitular_modificado")
            Me.columnkludat = MyBase.Columns("kludat")
            Me.columnkluhora = MyBase.Columns("kluhora")
            Me.columnkdescri_moneda = MyBase.Columns("kdescri_moneda")
            Me.columnkdescri_nomina = MyBase.Columns("kdescri_nomina")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnktco_credito = New Global.System.Data.DataColumn("ktco_credito", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnktco_credito)
            Me.columnktco_tipo_persona = New Global.System.Data.DataColumn("ktco_tipo_persona", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnktco_tipo_persona)
            Me.columnkfecha_inicial = New Global.System.Data.DataColumn("kfecha_inicial", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkfecha_inicial)
            Me.columnkfecha_trabajo = New Global.System.Data.DataColumn("kfecha_trabajo", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkfecha_trabajo)
            Me.columnkfecha_final = New Global.System.Data.DataColumn("kfecha_final", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkfecha_final)
            Me.columnkclave = New Global.System.Data.DataColumn("kclave", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkclave)
            Me.columnkfolio = New Global.System.Data.DataColumn("kfolio", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkfolio)
            Me.columnkfecha_suscripcion = New Global.System.Data.DataColumn("kfecha_suscripcion", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkfecha_suscripcion)
            Me.columnkdepreciacion = New Global.System.Data.DataColumn("kdepreciacion", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkdepreciacion)
            Me.columnktasa = New Global.System.Data.DataColumn("ktasa", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnktasa)
            Me.columnkconcepto = New Global.System.Data.DataColumn("kconcepto", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkconcepto)
            Me.columnksaldo_actualizado = New Global.System.Data.DataColumn("ksaldo_actualizado", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnksaldo_actualizado)
            Me.columnkpago_morat = New Global.System.Data.DataColumn("kpago_morat", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkpago_morat)
            Me.columnkplazo_Pactado = New Global.System.Data.DataColumn("kplazo_Pactado", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkplazo_Pactado)
            Me.columnkpago_cuota = New Global.System.Data.DataColumn("kpago_cuota", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkpago_cuota)
            Me.columnkinteres_periodo = New Global.System.Data.DataColumn("kinteres_periodo", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkinteres_periodo)
            Me.columnkautorizado = New Global.System.Data.DataColumn("kautorizado", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkautorizado)
            Me.columnkactivo = New Global.System.Data.DataColumn("kactivo", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkactivo)
            Me.columnkcredito_con_interes = New Global.System.Data.DataColumn("kcredito_con_interes", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkcredito_con_interes)
            Me.columnkcta_contable = New Global.System.Data.DataColumn("kcta_contable", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkcta_contable)
            Me.columnkdecProveedor = New Global.System.Data.DataColumn("kdecProveedor", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkdecProveedor)
            Me.columnkpaga_interes = New Global.System.Data.DataColumn("kpaga_interes", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkpaga_interes)
            Me.columnkigncreditos = New Global.System.Data.DataColumn("kigncreditos", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkigncreditos)
            Me.columnkperiododepago = New Global.System.Data.DataColumn("kperiododepago", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkperiododepago)
            Me.columnksaldo_inicial = New Global.System.Data.DataColumn("ksaldo_inicial", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnksaldo_inicial)
            Me.columnktotal_pago = New Global.System.Data.DataColumn("ktotal_pago", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnktotal_pago)
            Me.columnkcapital_vivo = New Global.System.Data.DataColumn("kcapital_vivo", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkcapital_vivo)
            Me.columnktitular_activo = New Global.System.Data.DataColumn("ktitular_activo", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnktitular_activo)
            Me.columnktitular_modificado = New Global.System.Data.DataColumn("ktitular_modificado", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnktitular_modificado)
            Me.columnkludat = New Global.System.Data.DataColumn("kludat", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkludat)
            Me.columnkluhora = New Global.System.Data.DataColumn("kluhora", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkluhora)
            Me.columnkdescri_moneda = New Global.System.Data.DataColumn("kdescri_moneda", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkdescri_moneda)
            Me.columnkdescri_nomina = New Global.System.Data.DataColumn("kdescri_nomina", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkdescri_nomina)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CreditRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CreditRow)
        End Function

    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class FIN_Creditos_AsignacionDataTable
        Inherits Global.System.Data.TypedTableBase(Of FinCreditosAsignacionRow)
        
        Private columnktco_document As Global.System.Data.DataColumn
        
        Private columnktco_credito As Global.System.Data.DataColumn
        
        Private columnktco_asignado As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FIN_Creditos_Asignacion"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ktco_documentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnktco_document
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ktco_creditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnktco_credito
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ktco_asignadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnktco_asignado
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FinCreditosAsignacionRow
            Get
                Return CType(Me.Rows(index),FinCreditosAsignacionRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddFIN_Creditos_AsignacionRow(ByVal row As FinCreditosAsignacionRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFIN_Creditos_AsignacionRow() As FinCreditosAsignacionRow
            Return CType(Me.NewRow,FinCreditosAsignacionRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FIN_Creditos_AsignacionDataTable = CType(MyBase.Clone,FIN_Creditos_AsignacionDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FIN_Creditos_AsignacionDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnktco_document = MyBase.Columns("ktco_document")
            Me.columnktco_credito = MyBase.Columns("ktco_credito")
            Me.columnktco_asignado = MyBase.Columns("ktco_asignado")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnktco_document = New Global.System.Data.DataColumn("ktco_document", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnktco_document)
            Me.columnktco_credito = New Global.System.Data.DataColumn("ktco_credito", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnktco_credito)
            Me.columnktco_asignado = New Global.System.Data.DataColumn("ktco_asignado", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnktco_asignado)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FinCreditosAsignacionRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FinCreditosAsignacionRow)
        End Function

    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class FIN_Creditos_DevengamientosDataTable
        Inherits Global.System.Data.TypedTableBase(Of AccrualRow)
        
        Private columnktco_document As Global.System.Data.DataColumn
        
        Private columnktco_credito As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FIN_Creditos_Devengamientos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ktco_documentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnktco_document
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ktco_creditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnktco_credito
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AccrualRow
            Get
                Return CType(Me.Rows(index),AccrualRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddFIN_Creditos_DevengamientosRow(ByVal row As AccrualRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFIN_Creditos_DevengamientosRow() As AccrualRow
            Return CType(Me.NewRow,AccrualRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FIN_Creditos_DevengamientosDataTable = CType(MyBase.Clone,FIN_Creditos_DevengamientosDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FIN_Creditos_DevengamientosDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnktco_document = MyBase.Columns("ktco_document")
            Me.columnktco_credito = MyBase.Columns("ktco_credito")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnktco_document = New Global.System.Data.DataColumn("ktco_document", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnktco_document)
            Me.columnktco_credito = New Global.System.Data.DataColumn("ktco_credito", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnktco_credito)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AccrualRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AccrualRow)
        End Function

    End Class
    
    Partial Public Class ClientesRow2
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._clientesTable = CType(Me.Table,ClientesDataTable)
        End Sub

    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CreditTypeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

    End Class
    
    Public Delegate Sub ClientesRowChangeEventHandler(ByVal sender As Object, ByVal e As ClientesRowChangeEvent)
    
    Public Delegate Sub ClientesRowChangeEventHandler2(ByVal sender As Object, ByVal e As ClientesRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class ClientesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ClientesRow2
        
        Private eventAction As Global.System.Data.DataRowAction
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As ClientesRow2, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As ClientesRow2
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
