Namespace ElraDor
Partial Public Class DSFarm
    Inherits Global.System.Data.DataSet
    
    Private tableClientes As ClientesDataTable
    
    Private tableFARM_FormasFarmaceuticas As FARM_FormasFarmaceuticasDataTable
    
    Private tableFARM_Gramajes As FARM_GramajesDataTable
    
    Private tableFARM_Grupos As FARM_GruposDataTable
    
    Private tableFARM_Grupos_Productos As FARM_Grupos_ProductosDataTable
    
    Private tableProductos As ProductosDataTable
    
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
    Public ReadOnly Property FARM_FormasFarmaceuticas() As FARM_FormasFarmaceuticasDataTable
        Get
            Return Me.tableFARM_FormasFarmaceuticas
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property FARM_Gramajes() As FARM_GramajesDataTable
        Get
            Return Me.tableFARM_Gramajes
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property FARM_Grupos() As FARM_GruposDataTable
        Get
            Return Me.tableFARM_Grupos
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property FARM_Grupos_Productos() As FARM_Grupos_ProductosDataTable
        Get
            Return Me.tableFARM_Grupos_Productos
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Productos() As ProductosDataTable
        Get
            Return Me.tableProductos
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DSFarm"
        Me.tableClientes = New ClientesDataTable()
        MyBase.Tables.Add(Me.tableClientes)
        Me.tableFARM_FormasFarmaceuticas = New FARM_FormasFarmaceuticasDataTable()
        MyBase.Tables.Add(Me.tableFARM_FormasFarmaceuticas)
        Me.tableFARM_Gramajes = New FARM_GramajesDataTable()
        MyBase.Tables.Add(Me.tableFARM_Gramajes)
        Me.tableFARM_Grupos = New FARM_GruposDataTable()
        MyBase.Tables.Add(Me.tableFARM_Grupos)
        Me.tableFARM_Grupos_Productos = New FARM_Grupos_ProductosDataTable()
        MyBase.Tables.Add(Me.tableFARM_Grupos_Productos)
        Me.tableProductos = New ProductosDataTable()
        MyBase.Tables.Add(Me.tableProductos)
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
        Me.tableFARM_FormasFarmaceuticas = CType(MyBase.Tables("FARM_FormasFarmaceuticas"),FARM_FormasFarmaceuticasDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableFARM_FormasFarmaceuticas) Is Nothing)) Then
            Me.tableFARM_FormasFarmaceuticas.InitVars()
        End If
        Me.tableFARM_Gramajes = CType(MyBase.Tables("FARM_Gramajes"),FARM_GramajesDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableFARM_Gramajes) Is Nothing)) Then
            Me.tableFARM_Gramajes.InitVars()
        End If
        Me.tableFARM_Grupos = CType(MyBase.Tables("FARM_Grupos"),FARM_GruposDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableFARM_Grupos) Is Nothing)) Then
            Me.tableFARM_Grupos.InitVars()
        End If
        Me.tableFARM_Grupos_Productos = CType(MyBase.Tables("FARM_Grupos_Productos"),FARM_Grupos_ProductosDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableFARM_Grupos_Productos) Is Nothing)) Then
            Me.tableFARM_Grupos_Productos.InitVars()
        End If
        Me.tableProductos = CType(MyBase.Tables("Productos"),ProductosDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableProductos) Is Nothing)) Then
            Me.tableProductos.InitVars()
        End If
    End Sub

    Partial Public Class ClientesDataTable
        
        Private columnxhaNome As Global.System.Data.DataColumn
        
        Private columniCodLoc As Global.System.Data.DataColumn
        
        Private columnxhLabelCta As Global.System.Data.DataColumn
        
        Private columnnPrecio As Global.System.Data.DataColumn
        
        Private columnnPrecio2 As Global.System.Data.DataColumn
        
        Private columnxhaCalleFisc As Global.System.Data.DataColumn
        
        Private columnxhaNumExtFisc As Global.System.Data.DataColumn
        
        Private columnxhaNumIntFisc As Global.System.Data.DataColumn
        
        Private columnxhaColoniaFisc As Global.System.Data.DataColumn
        
        Private columnxhaLocalidadFisc As Global.System.Data.DataColumn
        
        Private columnnLimiteCredito As Global.System.Data.DataColumn
        
        Private columnultimavisita As Global.System.Data.DataColumn
        
        Private columnbanktype As Global.System.Data.DataColumn
        
        Private columnbankref As Global.System.Data.DataColumn
        
        Private columnSaldoPesos As Global.System.Data.DataColumn
        
        Private columnxhaPais As Global.System.Data.DataColumn
        
        Private columnSaldoDolares As Global.System.Data.DataColumn
        
        Private columnxhaCURP As Global.System.Data.DataColumn
        
        Private columnmEmail2 As Global.System.Data.DataColumn
        
        Private columnxhaBanco4 As Global.System.Data.DataColumn
        
        Private columnxhaCtaBanco4 As Global.System.Data.DataColumn
        
        Private columnxhaSucursalBanco4 As Global.System.Data.DataColumn
        
        Private columnxhaClabe4 As Global.System.Data.DataColumn
        
        Private columnxhaBanco3 As Global.System.Data.DataColumn
        
        Private columnxhaCtaBanco3 As Global.System.Data.DataColumn
        
        Private columnxhaSucursalBanco3 As Global.System.Data.DataColumn
        
        Private columnxhaClabe3 As Global.System.Data.DataColumn
        
        Private columnxhaPersonaRelacionada As Global.System.Data.DataColumn
        
        Private columnxhaNoProveedor As Global.System.Data.DataColumn
        
        Private columnxhaGiro As Global.System.Data.DataColumn
        
        Private columnPlazoCredito As Global.System.Data.DataColumn
        
        Private columniDiaEntrega As Global.System.Data.DataColumn
        
        Private columnnMontoPorDefecto As Global.System.Data.DataColumn
        
        Private columnNDescuentoPP As Global.System.Data.DataColumn
        
        Private columnmFechaModifCred As Global.System.Data.DataColumn
        
        Private columnCumple As Global.System.Data.DataColumn
        
        Private columnxhaUltimaCompra As Global.System.Data.DataColumn
        
        Private columnbactive As Global.System.Data.DataColumn
        
        Private columnbcliente As Global.System.Data.DataColumn
        
        Private columnbproveed As Global.System.Data.DataColumn
        
        Private columnbagente As Global.System.Data.DataColumn
        
        Private columnbempleado As Global.System.Data.DataColumn
        
        Private columnxhaEMailFact As Global.System.Data.DataColumn
        
        Private columnxhaSerialCertDigital As Global.System.Data.DataColumn
        
        Private columnxhaArchivoCerCSD As Global.System.Data.DataColumn
        
        Private columnxhaArchivoKeyCSD As Global.System.Data.DataColumn
        
        Private columnxhaClaveKeyCSD As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property xhaNome() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhaNome
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property iCodLoc() As Global.System.Data.DataColumn
            Get
                Return Me.columniCodLoc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xhLabelCta() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhLabelCta
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nPrecio() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPrecio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nPrecio2() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPrecio2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xhaCalleFisc() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhaCalleFisc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xhaNumExtFisc() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhaNumExtFisc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xhaNumIntFisc() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhaNumIntFisc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xhaColoniaFisc() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhaColoniaFisc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xhaLocalidadFisc() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhaLocalidadFisc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nLimiteCredito() As Global.System.Data.DataColumn
            Get
                Return Me.columnnLimiteCredito
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ultimavisita() As Global.System.Data.DataColumn
            Get
                Return Me.columnultimavisita
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property banktype() As Global.System.Data.DataColumn
            Get
                Return Me.columnbanktype
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property bankref() As Global.System.Data.DataColumn
            Get
                Return Me.columnbankref
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SaldoPesos() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldoPesos
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xhaPais() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhaPais
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SaldoDolares() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldoDolares
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RFC() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xhaCURP() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhaCURP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property mEmail2() As Global.System.Data.DataColumn
            Get
                Return Me.columnmEmail2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xhaBanco4() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhaBanco4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xhaCtaBanco4() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhaCtaBanco4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xhaSucursalBanco4() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhaSucursalBanco4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xhaClabe4() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhaClabe4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xhaBanco3() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhaBanco3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xhaCtaBanco3() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhaCtaBanco3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xhaSucursalBanco3() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhaSucursalBanco3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xhaClabe3() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhaClabe3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xhaPersonaRelacionada() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhaPersonaRelacionada
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xhaNoProveedor() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhaNoProveedor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xhaGiro() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhaGiro
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PlazoCredito() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlazoCredito
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property iDiaEntrega() As Global.System.Data.DataColumn
            Get
                Return Me.columniDiaEntrega
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nMontoPorDefecto() As Global.System.Data.DataColumn
            Get
                Return Me.columnnMontoPorDefecto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NDescuentoPP() As Global.System.Data.DataColumn
            Get
                Return Me.columnNDescuentoPP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property mFechaModifCred() As Global.System.Data.DataColumn
            Get
                Return Me.columnmFechaModifCred
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cumple() As Global.System.Data.DataColumn
            Get
                Return Me.columnCumple
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xhaUltimaCompra() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhaUltimaCompra
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property bactive() As Global.System.Data.DataColumn
            Get
                Return Me.columnbactive
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property bcliente() As Global.System.Data.DataColumn
            Get
                Return Me.columnbcliente
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property bproveed() As Global.System.Data.DataColumn
            Get
                Return Me.columnbproveed
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property bagente() As Global.System.Data.DataColumn
            Get
                Return Me.columnbagente
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property bempleado() As Global.System.Data.DataColumn
            Get
                Return Me.columnbempleado
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xhaEMailFact() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhaEMailFact
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xhaSerialCertDigital() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhaSerialCertDigital
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xhaArchivoCerCSD() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhaArchivoCerCSD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xhaArchivoKeyCSD() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhaArchivoKeyCSD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property xhaClaveKeyCSD() As Global.System.Data.DataColumn
            Get
                Return Me.columnxhaClaveKeyCSD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewClientesRow() As ClientesRow2
            Return CType(Me.NewRow,ClientesRow2)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDCliente = New Global.System.Data.DataColumn("IDCliente", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDCliente)
            Me.columnNombreCliente = New Global.System.Data.DataColumn("NombreCliente", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreCliente)
            Me.columnCalle = New Global.System.Data.DataColumn("Calle", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalle)
            Me.columnNExterior = New Global.System.Data.DataColumn("NExterior", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNExterior)
            Me.columnNInterior = New Global.System.Data.DataColumn("NInterior", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNInterior)
            Me.columnCodPostal = New Global.System.Data.DataColumn("CodPostal", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPostal)
            Me.columnCiudad = New Global.System.Data.DataColumn("Ciudad", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCiudad)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnPais = New Global.System.Data.DataColumn("Pais", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPais)
            Me.columnColonia = New Global.System.Data.DataColumn("Colonia", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColonia)
            Me.columnReferencia = New Global.System.Data.DataColumn("Referencia", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia)
            Me.columnRFC = New Global.System.Data.DataColumn("RFC", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFC)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnTipoTercero = New Global.System.Data.DataColumn("TipoTercero", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoTercero)
            Me.columnPrecioLista = New Global.System.Data.DataColumn("PrecioLista", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioLista)
            Me.columnDescuentoDefault = New Global.System.Data.DataColumn("DescuentoDefault", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuentoDefault)
            Me.columnSubcuenta = New Global.System.Data.DataColumn("Subcuenta", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubcuenta)
            Me.columnIDFiscal = New Global.System.Data.DataColumn("IDFiscal", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDFiscal)
            Me.columnResidencia = New Global.System.Data.DataColumn("Residencia", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResidencia)
            Me.columnNacionalidad = New Global.System.Data.DataColumn("Nacionalidad", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacionalidad)
            Me.columnMunicipio = New Global.System.Data.DataColumn("Municipio", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMunicipio)
            Me.columnSaldoInicial = New Global.System.Data.DataColumn("SaldoInicial", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldoInicial)
            Me.columnFechaSaldo = New Global.System.Data.DataColumn("FechaSaldo", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaSaldo)
            Me.columnLimiteCredito = New Global.System.Data.DataColumn("LimiteCredito", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimiteCredito)
            Me.columnGrupoComercial = New Global.System.Data.DataColumn("GrupoComercial", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupoComercial)
            Me.columnPorcGanacia = New Global.System.Data.DataColumn("PorcGanacia", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcGanacia)
            Me.columnCategoria1 = New Global.System.Data.DataColumn("Categoria1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoria1)
            Me.columnNValor1 = New Global.System.Data.DataColumn("NValor1", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor1)
            Me.columnPass = New Global.System.Data.DataColumn("Pass", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass)
            Me.columnContacto = New Global.System.Data.DataColumn("Contacto", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContacto)
            Me.columnBanco1 = New Global.System.Data.DataColumn("Banco1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanco1)
            Me.columnClabe1 = New Global.System.Data.DataColumn("Clabe1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClabe1)
            Me.columnBanco2 = New Global.System.Data.DataColumn("Banco2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanco2)
            Me.columnClabe2 = New Global.System.Data.DataColumn("Clabe2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClabe2)
            Me.columnCuentaCliente = New Global.System.Data.DataColumn("CuentaCliente", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuentaCliente)
            Me.columnCuentaProveedor = New Global.System.Data.DataColumn("CuentaProveedor", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuentaProveedor)
            Me.columnCuentaOtros = New Global.System.Data.DataColumn("CuentaOtros", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuentaOtros)
            Me.columnValor1 = New Global.System.Data.DataColumn("Valor1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor1)
            Me.columnValor2 = New Global.System.Data.DataColumn("Valor2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor2)
            Me.columnValor3 = New Global.System.Data.DataColumn("Valor3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor3)
            Me.columnValor4 = New Global.System.Data.DataColumn("Valor4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor4)
            Me.columnValor5 = New Global.System.Data.DataColumn("Valor5", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor5)
            Me.columnNValor2 = New Global.System.Data.DataColumn("NValor2", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor2)
            Me.columnNValor3 = New Global.System.Data.DataColumn("NValor3", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor3)
            Me.columnNValor4 = New Global.System.Data.DataColumn("NValor4", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor4)
            Me.columnNValor5 = New Global.System.Data.DataColumn("NValor5", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNValor5)
            Me.columnFecha1 = New Global.System.Data.DataColumn("Fecha1", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha1)
            Me.columnFecha2 = New Global.System.Data.DataColumn("Fecha2", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha2)
            Me.columnFecha3 = New Global.System.Data.DataColumn("Fecha3", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha3)
            Me.columnBValor1 = New Global.System.Data.DataColumn("BValor1", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor1)
            Me.columnBValor2 = New Global.System.Data.DataColumn("BValor2", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor2)
            Me.columnBValor3 = New Global.System.Data.DataColumn("BValor3", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor3)
            Me.columnBValor4 = New Global.System.Data.DataColumn("BValor4", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor4)
            Me.columnBValor5 = New Global.System.Data.DataColumn("BValor5", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBValor5)
            Me.columnValor6 = New Global.System.Data.DataColumn("Valor6", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor6)
            Me.columnValor7 = New Global.System.Data.DataColumn("Valor7", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor7)
            Me.columnValor8 = New Global.System.Data.DataColumn("Valor8", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor8)
            Me.columnValor9 = New Global.System.Data.DataColumn("Valor9", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor9)
            Me.columnValor10 = New Global.System.Data.DataColumn("Valor10", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor10)
            Me.columnValor11 = New Global.System.Data.DataColumn("Valor11", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor11)
            Me.columnValor12 = New Global.System.Data.DataColumn("Valor12", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor12)
            Me.columnValor13 = New Global.System.Data.DataColumn("Valor13", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor13)
            Me.columnValor14 = New Global.System.Data.DataColumn("Valor14", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor14)
            Me.columnValor15 = New Global.System.Data.DataColumn("Valor15", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor15)
            Me.columnValor16 = New Global.System.Data.DataColumn("Valor16", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor16)
            Me.columnValor17 = New Global.System.Data.DataColumn("Valor17", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor17)
            Me.columnValor18 = New Global.System.Data.DataColumn("Valor18", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor18)
            Me.columnValor19 = New Global.System.Data.DataColumn("Valor19", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor19)
            Me.columnValor20 = New Global.System.Data.DataColumn("Valor20", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor20)
            Me.columnPF_Nombre = New Global.System.Data.DataColumn("PF_Nombre", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPF_Nombre)
            Me.columnPF_ApellidoPaterno = New Global.System.Data.DataColumn("PF_ApellidoPaterno", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPF_ApellidoPaterno)
            Me.columnPF_ApellidoMaterno = New Global.System.Data.DataColumn("PF_ApellidoMaterno", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPF_ApellidoMaterno)
            Me.columnDiasCredito = New Global.System.Data.DataColumn("DiasCredito", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasCredito)
            Me.columnCreatedBy = New Global.System.Data.DataColumn("CreatedBy", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedBy)
            Me.columnCreatedTime = New Global.System.Data.DataColumn("CreatedTime", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedTime)
            Me.columnSAT_UsoCFDI = New Global.System.Data.DataColumn("SAT_UsoCFDI", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAT_UsoCFDI)
            Me.columnSAT_FormaPago = New Global.System.Data.DataColumn("SAT_FormaPago", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAT_FormaPago)
            Me.columnSAT_MetodoPago = New Global.System.Data.DataColumn("SAT_MetodoPago", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAT_MetodoPago)
            Me.columnRegimenFiscalReceptor = New Global.System.Data.DataColumn("RegimenFiscalReceptor", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegimenFiscalReceptor)
            Me.columnHuellaURU = New Global.System.Data.DataColumn("HuellaURU", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHuellaURU)
            Me.columnxhaNome = New Global.System.Data.DataColumn("xhaNome", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhaNome)
            Me.columniCodLoc = New Global.System.Data.DataColumn("iCodLoc", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniCodLoc)
            Me.columnxhLabelCta = New Global.System.Data.DataColumn("xhLabelCta", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhLabelCta)
            Me.columnnPrecio = New Global.System.Data.DataColumn("nPrecio", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPrecio)
            Me.columnnPrecio2 = New Global.System.Data.DataColumn("nPrecio2", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPrecio2)
            Me.columnxhaCalleFisc = New Global.System.Data.DataColumn("xhaCalleFisc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhaCalleFisc)
            Me.columnxhaNumExtFisc = New Global.System.Data.DataColumn("xhaNumExtFisc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhaNumExtFisc)
            Me.columnxhaNumIntFisc = New Global.System.Data.DataColumn("xhaNumIntFisc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhaNumIntFisc)
            Me.columnxhaColoniaFisc = New Global.System.Data.DataColumn("xhaColoniaFisc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhaColoniaFisc)
            Me.columnxhaLocalidadFisc = New Global.System.Data.DataColumn("xhaLocalidadFisc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhaLocalidadFisc)
            Me.columnnLimiteCredito = New Global.System.Data.DataColumn("nLimiteCredito", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLimiteCredito)
            Me.columnultimavisita = New Global.System.Data.DataColumn("ultimavisita", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnultimavisita)
            Me.columnbanktype = New Global.System.Data.DataColumn("banktype", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbanktype)
            Me.columnbankref = New Global.System.Data.DataColumn("bankref", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankref)
            Me.columnSaldoPesos = New Global.System.Data.DataColumn("SaldoPesos", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldoPesos)
            Me.columnxhaPais = New Global.System.Data.DataColumn("xhaPais", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhaPais)
            Me.columnSaldoDolares = New Global.System.Data.DataColumn("SaldoDolares", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldoDolares)
            Me.columnxhaCURP = New Global.System.Data.DataColumn("xhaCURP", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhaCURP)
            Me.columnmEmail2 = New Global.System.Data.DataColumn("mEmail2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmEmail2)
            Me.columnxhaBanco4 = New Global.System.Data.DataColumn("xhaBanco4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhaBanco4)
            Me.columnxhaCtaBanco4 = New Global.System.Data.DataColumn("xhaCtaBanco4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhaCtaBanco4)
            Me.columnxhaSucursalBanco4 = New Global.System.Data.DataColumn("xhaSucursalBanco4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhaSucursalBanco4)
            Me.columnxhaClabe4 = New Global.System.Data.DataColumn("xhaClabe4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhaClabe4)
            Me.columnxhaBanco3 = New Global.System.Data.DataColumn("xhaBanco3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhaBanco3)
            Me.columnxhaCtaBanco3 = New Global.System.Data.DataColumn("xhaCtaBanco3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhaCtaBanco3)
            Me.columnxhaSucursalBanco3 = New Global.System.Data.DataColumn("xhaSucursalBanco3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhaSucursalBanco3)
            Me.columnxhaClabe3 = New Global.System.Data.DataColumn("xhaClabe3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhaClabe3)
            Me.columnxhaPersonaRelacionada = New Global.System.Data.DataColumn("xhaPersonaRelacionada", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhaPersonaRelacionada)
            Me.columnxhaNoProveedor = New Global.System.Data.DataColumn("xhaNoProveedor", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhaNoProveedor)
            Me.columnxhaGiro = New Global.System.Data.DataColumn("xhaGiro", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhaGiro)
            Me.columnPlazoCredito = New Global.System.Data.DataColumn("PlazoCredito", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlazoCredito)
            Me.columniDiaEntrega = New Global.System.Data.DataColumn("iDiaEntrega", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniDiaEntrega)
            Me.columnnMontoPorDefecto = New Global.System.Data.DataColumn("nMontoPorDefecto", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnMontoPorDefecto)
            Me.columnNDescuentoPP = New Global.System.Data.DataColumn("NDescuentoPP", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNDescuentoPP)
            Me.columnmFechaModifCred = New Global.System.Data.DataColumn("mFechaModifCred", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmFechaModifCred)
            Me.columnCumple = New Global.System.Data.DataColumn("Cumple", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCumple)
            Me.columnxhaUltimaCompra = New Global.System.Data.DataColumn("xhaUltimaCompra", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhaUltimaCompra)
            Me.columnbactive = New Global.System.Data.DataColumn("bactive", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbactive)
            Me.columnbcliente = New Global.System.Data.DataColumn("bcliente", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbcliente)
            Me.columnbproveed = New Global.System.Data.DataColumn("bproveed", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbproveed)
            Me.columnbagente = New Global.System.Data.DataColumn("bagente", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbagente)
            Me.columnbempleado = New Global.System.Data.DataColumn("bempleado", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbempleado)
            Me.columnxhaEMailFact = New Global.System.Data.DataColumn("xhaEMailFact", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhaEMailFact)
            Me.columnxhaSerialCertDigital = New Global.System.Data.DataColumn("xhaSerialCertDigital", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhaSerialCertDigital)
            Me.columnxhaArchivoCerCSD = New Global.System.Data.DataColumn("xhaArchivoCerCSD", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhaArchivoCerCSD)
            Me.columnxhaArchivoKeyCSD = New Global.System.Data.DataColumn("xhaArchivoKeyCSD", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhaArchivoKeyCSD)
            Me.columnxhaClaveKeyCSD = New Global.System.Data.DataColumn("xhaClaveKeyCSD", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxhaClaveKeyCSD)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDCliente}, true))
            Me.columnIDCliente.AutoIncrement = true
            Me.columnIDCliente.AutoIncrementSeed = -1
            Me.columnIDCliente.AutoIncrementStep = -1
            Me.columnIDCliente.AllowDBNull = false
            Me.columnIDCliente.Unique = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClientesRow2(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClientesRow2)
        End Function

    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class FARM_FormasFarmaceuticasDataTable
        Inherits Global.System.Data.TypedTableBase(Of FormaFarmaceuticaRow)
        
        Private columnFORMFARM_Descripcion As Global.System.Data.DataColumn
        
        Private columnFORMFARM_Codigo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FARM_FormasFarmaceuticas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FORMFARM_DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFORMFARM_Descripcion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FORMFARM_CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFORMFARM_Codigo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FormaFarmaceuticaRow
            Get
                Return CType(Me.Rows(index),FormaFarmaceuticaRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddFARM_FormasFarmaceuticasRow(ByVal row As FormaFarmaceuticaRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFARM_FormasFarmaceuticasRow() As FormaFarmaceuticaRow
            Return CType(Me.NewRow,FormaFarmaceuticaRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FARM_FormasFarmaceuticasDataTable = CType(MyBase.Clone,FARM_FormasFarmaceuticasDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FARM_FormasFarmaceuticasDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFORMFARM_Descripcion = MyBase.Columns("FORMFARM_Descripcion")
            Me.columnFORMFARM_Codigo = MyBase.Columns("FORMFARM_Codigo")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFORMFARM_Descripcion = New Global.System.Data.DataColumn("FORMFARM_Descripcion", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFORMFARM_Descripcion)
            Me.columnFORMFARM_Codigo = New Global.System.Data.DataColumn("FORMFARM_Codigo", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFORMFARM_Codigo)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FormaFarmaceuticaRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FormaFarmaceuticaRow)
        End Function

    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class FARM_GramajesDataTable
        Inherits Global.System.Data.TypedTableBase(Of GramajeRow)
        
        Private columnGRMJ_Codigo As Global.System.Data.DataColumn
        
        Private columnTPMD_Codigo As Global.System.Data.DataColumn
        
        Private columnGRMJ_Descripcion As Global.System.Data.DataColumn
        
        Private columnFORMFARM_Codigo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FARM_Gramajes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRMJ_CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRMJ_Codigo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TPMD_CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTPMD_Codigo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRMJ_DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRMJ_Descripcion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FORMFARM_CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFORMFARM_Codigo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GramajeRow
            Get
                Return CType(Me.Rows(index),GramajeRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddFARM_GramajesRow(ByVal row As GramajeRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFARM_GramajesRow() As GramajeRow
            Return CType(Me.NewRow,GramajeRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FARM_GramajesDataTable = CType(MyBase.Clone,FARM_GramajesDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FARM_GramajesDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGRMJ_Codigo = MyBase.Columns("GRMJ_Codigo")
            Me.columnTPMD_Codigo = MyBase.Columns("TPMD_Codigo")
            Me.columnGRMJ_Descripcion = MyBase.Columns("GRMJ_Descripcion")
            Me.columnFORMFARM_Codigo = MyBase.Columns("FORMFARM_Codigo")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGRMJ_Codigo = New Global.System.Data.DataColumn("GRMJ_Codigo", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRMJ_Codigo)
            Me.columnTPMD_Codigo = New Global.System.Data.DataColumn("TPMD_Codigo", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTPMD_Codigo)
            Me.columnGRMJ_Descripcion = New Global.System.Data.DataColumn("GRMJ_Descripcion", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRMJ_Descripcion)
            Me.columnFORMFARM_Codigo = New Global.System.Data.DataColumn("FORMFARM_Codigo", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFORMFARM_Codigo)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GramajeRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GramajeRow)
        End Function

    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class FARM_GruposDataTable
        Inherits Global.System.Data.TypedTableBase(Of FARM_GruposRow)
        
        Private columnGRP_Codigo As Global.System.Data.DataColumn
        
        Private columnGRP_Grupo As Global.System.Data.DataColumn
        
        Private columnGRP_GrupoEmpresarial As Global.System.Data.DataColumn
        
        Private columnGRP_TipoFarmacia As Global.System.Data.DataColumn
        
        Private columnGRP_CategoriaCliente As Global.System.Data.DataColumn
        
        Private columnGRP_TamanoCliente As Global.System.Data.DataColumn
        
        Private columnGRP_IDGrupoOsiris As Global.System.Data.DataColumn
        
        Private columnGRP_NumeroGrupo As Global.System.Data.DataColumn
        
        Private columnGRP_NumeroSubgrupo As Global.System.Data.DataColumn
        
        Private columnGRP_IDGrandpadre As Global.System.Data.DataColumn
        
        Private columnGRP_IDPadre As Global.System.Data.DataColumn
        
        Private columnGRP_Nombre As Global.System.Data.DataColumn
        
        Private columnGRP_Representante As Global.System.Data.DataColumn
        
        Private columnGRP_Telefono1 As Global.System.Data.DataColumn
        
        Private columnGRP_TipoClienteGrupo As Global.System.Data.DataColumn
        
        Private columnGRP_Porcentaje As Global.System.Data.DataColumn
        
        Private columnGRP_Telefono2 As Global.System.Data.DataColumn
        
        Private columnGRP_Fax As Global.System.Data.DataColumn
        
        Private columnGRP_CodigoAsignado As Global.System.Data.DataColumn
        
        Private columnGRP_Especialidad As Global.System.Data.DataColumn
        
        Private columnGRP_PorcentajeUtilidad As Global.System.Data.DataColumn
        
        Private columnGRP_Existencia As Global.System.Data.DataColumn
        
        Private columnGRP_FechaUltimaCompra As Global.System.Data.DataColumn
        
        Private columnGRP_FechaIngreso As Global.System.Data.DataColumn
        
        Private columnGRP_FechaModificacion As Global.System.Data.DataColumn
        
        Private columnGRP_Descuento As Global.System.Data.DataColumn
        
        Private columnGRP_ExistenciaEnTransito As Global.System.Data.DataColumn
        
        Private columnGRP_FactorConversion As Global.System.Data.DataColumn
        
        Private columnGRP_FechaReactivacion As Global.System.Data.DataColumn
        
        Private columnGRP_Municipio As Global.System.Data.DataColumn
        
        Private columnGRP_Departamento As Global.System.Data.DataColumn
        
        Private columnGRP_Pais As Global.System.Data.DataColumn
        
        Private columnGRP_Clasificacion As Global.System.Data.DataColumn
        
        Private columnGRP_Categoria As Global.System.Data.DataColumn
        
        Private columnGRP_UsuarioIngreso As Global.System.Data.DataColumn
        
        Private columnGRP_ModificadoPor As Global.System.Data.DataColumn
        
        Private columnGRP_Deposito As Global.System.Data.DataColumn
        
        Private columnGRP_Monto As Global.System.Data.DataColumn
        
        Private columnGRP_Precio As Global.System.Data.DataColumn
        
        Private columnGRP_Tasa As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FARM_Grupos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_Codigo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_GrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_Grupo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_GrupoEmpresarialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_GrupoEmpresarial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_TipoFarmaciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_TipoFarmacia
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_CategoriaClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_CategoriaCliente
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_TamanoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_TamanoCliente
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_IDGrupoOsirisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_IDGrupoOsiris
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_NumeroGrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_NumeroGrupo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_NumeroSubgrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_NumeroSubgrupo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_IDGrandpadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_IDGrandpadre
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_IDPadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_IDPadre
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_Nombre
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_RepresentanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_Representante
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_Telefono1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_Telefono1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_TipoClienteGrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_TipoClienteGrupo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_PorcentajeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_Porcentaje
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_Telefono2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_Telefono2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_Fax
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_CodigoAsignadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_CodigoAsignado
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_EspecialidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_Especialidad
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_PorcentajeUtilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_PorcentajeUtilidad
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_ExistenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_Existencia
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_FechaUltimaCompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_FechaUltimaCompra
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_FechaIngresoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_FechaIngreso
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_FechaModificacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_FechaModificacion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_DescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_Descuento
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_ExistenciaEnTransitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_ExistenciaEnTransito
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_FactorConversionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_FactorConversion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_FechaReactivacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_FechaReactivacion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_MunicipioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_Municipio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_Departamento
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_PaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_Pais
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_ClasificacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_Clasificacion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_CategoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_Categoria
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_UsuarioIngresoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_UsuarioIngreso
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_ModificadoPorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_ModificadoPor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_DepositoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_Deposito
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_MontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_Monto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_Precio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GRP_TasaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRP_Tasa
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FARM_GruposRow
            Get
                Return CType(Me.Rows(index),FARM_GruposRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddFARM_GruposRow(ByVal row As FARM_GruposRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFARM_GruposRow() As FARM_GruposRow
            Return CType(Me.NewRow,FARM_GruposRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FARM_GruposDataTable = CType(MyBase.Clone,FARM_GruposDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FARM_GruposDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGRP_Codigo = MyBase.Columns("GRP_Codigo")
            Me.columnGRP_Grupo = MyBase.Columns("GRP_Grupo")
            Me.columnGRP_GrupoEmpresarial = MyBase.Columns("GRP_GrupoEmpresarial")
            Me.columnGRP_TipoFarmacia = MyBase.Columns("GRP_TipoFarmacia")
            Me.columnGRP_CategoriaCliente = MyBase.Columns("GRP_CategoriaCliente")
            Me.columnGRP_TamanoCliente = MyBase.Columns("GRP_TamanoCliente")
            Me.columnGRP_IDGrupoOsiris = MyBase.Columns("GRP_IDGrupoOsiris")
            Me.columnGRP_NumeroGrupo = MyBase.Columns("GRP_NumeroGrupo")
            Me.columnGRP_NumeroSubgrupo = MyBase.Columns("GRP_NumeroSubgrupo")
            Me.columnGRP_IDGrandpadre = MyBase.Columns("GRP_IDGrandpadre")
            Me.columnGRP_IDPadre = MyBase.Columns("GRP_IDPadre")
            Me.columnGRP_Nombre = MyBase.Columns("GRP_Nombre")
            Me.columnGRP_Representante = MyBase.Columns("GRP_Representante")
            Me.columnGRP_Telefono1 = MyBase.Columns("GRP_Telefono1")
            Me.columnGRP_TipoClienteGrupo = MyBase.Columns("GRP_TipoClienteGrupo")
            Me.columnGRP_Porcentaje = MyBase.Columns("GRP_Porcentaje")
            Me.columnGRP_Telefono2 = MyBase.Columns("GRP_Telefono2")
            Me.columnGRP_Fax = MyBase.Columns("GRP_Fax")
            Me.columnGRP_CodigoAsignado = MyBase.Columns("GRP_CodigoAsignado")
            Me.columnGRP_Especialidad = MyBase.Columns("GRP_Especialidad")
            Me.columnGRP_PorcentajeUtilidad = MyBase.Columns("GRP_PorcentajeUtilidad")
            Me.columnGRP_Existencia = MyBase.Columns("GRP_Existencia")
            Me.columnGRP_FechaUltimaCompra = MyBase.Columns("GRP_FechaUltimaCompra")
            Me.columnGRP_FechaIngreso = MyBase.Columns("GRP_FechaIngreso")
            Me.columnGRP_FechaModificacion = MyBase.Columns("GRP_FechaModificacion")
            Me.columnGRP_Descuento = MyBase.Columns("GRP_Descuento")
            Me.columnGRP_ExistenciaEnTransito = MyBase.Columns("GRP_ExistenciaEnTransito")
            Me.columnGRP_FactorConversion = MyBase.Columns("GRP_FactorConversion")
            Me.columnGRP_FechaReactivacion = MyBase.Columns("GRP_FechaReactivacion")
            Me.columnGRP_Municipio = MyBase.Columns("GRP_Municipio")
            Me.columnGRP_Departamento = MyBase.Columns("GRP_Departamento")
            Me.columnGRP_Pais = MyBase.Columns("GRP_Pais")
            Me.columnGRP_Clasificacion = MyBase.Columns("GRP_Clasificacion")
            Me.columnGRP_Categoria = MyBase.Columns("GRP_Categoria")
            Me.columnGRP_UsuarioIngreso = MyBase.Columns("GRP_UsuarioIngreso")
            Me.columnGRP_ModificadoPor = MyBase.Columns("GRP_ModificadoPor")
            Me.columnGRP_Deposito = MyBase.Columns("GRP_Deposito")
            Me.columnGRP_Monto = MyBase.Columns("GRP_Monto")
            Me.columnGRP_Precio = MyBase.Columns("GRP_Precio")
            Me.columnGRP_Tasa = MyBase.Columns("GRP_Tasa")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGRP_Codigo = New Global.System.Data.DataColumn("GRP_Codigo", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_Codigo)
            Me.columnGRP_Grupo = New Global.System.Data.DataColumn("GRP_Grupo", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_Grupo)
            Me.columnGRP_GrupoEmpresarial = New Global.System.Data.DataColumn("GRP_GrupoEmpresarial", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_GrupoEmpresarial)
            Me.columnGRP_TipoFarmacia = New Global.System.Data.DataColumn("GRP_TipoFarmacia", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_TipoFarmacia)
            Me.columnGRP_CategoriaCliente = New Global.System.Data.DataColumn("GRP_CategoriaCliente", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_CategoriaCliente)
            Me.columnGRP_TamanoCliente = New Global.System.Data.DataColumn("GRP_TamanoCliente", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_TamanoCliente)
            Me.columnGRP_IDGrupoOsiris = New Global.System.Data.DataColumn("GRP_IDGrupoOsiris", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_IDGrupoOsiris)
            Me.columnGRP_NumeroGrupo = New Global.System.Data.DataColumn("GRP_NumeroGrupo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_NumeroGrupo)
            Me.columnGRP_NumeroSubgrupo = New Global.System.Data.DataColumn("GRP_NumeroSubgrupo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_NumeroSubgrupo)
            Me.columnGRP_IDGrandpadre = New Global.System.Data.DataColumn("GRP_IDGrandpadre", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_IDGrandpadre)
            Me.columnGRP_IDPadre = New Global.System.Data.DataColumn("GRP_IDPadre", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_IDPadre)
            Me.columnGRP_Nombre = New Global.System.Data.DataColumn("GRP_Nombre", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_Nombre)
            Me.columnGRP_Representante = New Global.System.Data.DataColumn("GRP_Representante", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_Representante)
            Me.columnGRP_Telefono1 = New Global.System.Data.DataColumn("GRP_Telefono1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_Telefono1)
            Me.columnGRP_TipoClienteGrupo = New Global.System.Data.DataColumn("GRP_TipoClienteGrupo", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_TipoClienteGrupo)
            Me.columnGRP_Porcentaje = New Global.System.Data.DataColumn("GRP_Porcentaje", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_Porcentaje)
            Me.columnGRP_Telefono2 = New Global.System.Data.DataColumn("GRP_Telefono2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_Telefono2)
            Me.columnGRP_Fax = New Global.System.Data.DataColumn("GRP_Fax", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_Fax)
            Me.columnGRP_CodigoAsignado = New Global.System.Data.DataColumn("GRP_CodigoAsignado", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_CodigoAsignado)
            Me.columnGRP_Especialidad = New Global.System.Data.DataColumn("GRP_Especialidad", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_Especialidad)
            Me.columnGRP_PorcentajeUtilidad = New Global.System.Data.DataColumn("GRP_PorcentajeUtilidad", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_PorcentajeUtilidad)
            Me.columnGRP_Existencia = New Global.System.Data.DataColumn("GRP_Existencia", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_Existencia)
            Me.columnGRP_FechaUltimaCompra = New Global.System.Data.DataColumn("GRP_FechaUltimaCompra", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_FechaUltimaCompra)
            Me.columnGRP_FechaIngreso = New Global.System.Data.DataColumn("GRP_FechaIngreso", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_FechaIngreso)
            Me.columnGRP_FechaModificacion = New Global.System.Data.DataColumn("GRP_FechaModificacion", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_FechaModificacion)
            Me.columnGRP_Descuento = New Global.System.Data.DataColumn("GRP_Descuento", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_Descuento)
            Me.columnGRP_ExistenciaEnTransito = New Global.System.Data.DataColumn("GRP_ExistenciaEnTransito", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_ExistenciaEnTransito)
            Me.columnGRP_FactorConversion = New Global.System.Data.DataColumn("GRP_FactorConversion", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_FactorConversion)
            Me.columnGRP_FechaReactivacion = New Global.System.Data.DataColumn("GRP_FechaReactivacion", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_FechaReactivacion)
            Me.columnGRP_Municipio = New Global.System.Data.DataColumn("GRP_Municipio", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_Municipio)
            Me.columnGRP_Departamento = New Global.System.Data.DataColumn("GRP_Departamento", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_Departamento)
            Me.columnGRP_Pais = New Global.System.Data.DataColumn("GRP_Pais", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_Pais)
            Me.columnGRP_Clasificacion = New Global.System.Data.DataColumn("GRP_Clasificacion", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_Clasificacion)
            Me.columnGRP_Categoria = New Global.System.Data.DataColumn("GRP_Categoria", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_Categoria)
            Me.columnGRP_UsuarioIngreso = New Global.System.Data.DataColumn("GRP_UsuarioIngreso", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_UsuarioIngreso)
            Me.columnGRP_ModificadoPor = New Global.System.Data.DataColumn("GRP_ModificadoPor", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_ModificadoPor)
            Me.columnGRP_Deposito = New Global.System.Data.DataColumn("GRP_Deposito", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_Deposito)
            Me.columnGRP_Monto = New Global.System.Data.DataColumn("GRP_Monto", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_Monto)
            Me.columnGRP_Precio = New Global.System.Data.DataColumn("GRP_Precio", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_Precio)
            Me.columnGRP_Tasa = New Global.System.Data.DataColumn("GRP_Tasa", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRP_Tasa)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FARM_GruposRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FARM_GruposRow)
        End Function

    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class FARM_Grupos_ProductosDataTable
        Inherits Global.System.Data.TypedTableBase(Of FarmGroupProductRow)
        
        Private columnId_grupo_mp As Global.System.Data.DataColumn
        
        Private columnId_grupo_producto_padre As Global.System.Data.DataColumn
        
        Private columnGrupo_producto As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FARM_Grupos_Productos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Id_grupo_mpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_grupo_mp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Id_grupo_producto_padreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_grupo_producto_padre
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Grupo_productoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo_producto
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FarmGroupProductRow
            Get
                Return CType(Me.Rows(index),FarmGroupProductRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddFARM_Grupos_ProductosRow(ByVal row As FarmGroupProductRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFARM_Grupos_ProductosRow() As FarmGroupProductRow
            Return CType(Me.NewRow,FarmGroupProductRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FARM_Grupos_ProductosDataTable = CType(MyBase.Clone,FARM_Grupos_ProductosDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FARM_Grupos_ProductosDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId_grupo_mp = MyBase.Columns("Id_grupo_mp")
            Me.columnId_grupo_producto_padre = MyBase.Columns("Id_grupo_producto_padre")
            Me.columnGrupo_producto = MyBase.Columns("Grupo_producto")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId_grupo_mp = New Global.System.Data.DataColumn("Id_grupo_mp", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_grupo_mp)
            Me.columnId_grupo_producto_padre = New Global.System.Data.DataColumn("Id_grupo_producto_padre", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_grupo_producto_padre)
            Me.columnGrupo_producto = New Global.System.Data.DataColumn("Grupo_producto", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo_producto)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FarmGroupProductRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FarmGroupProductRow)
        End Function

    End Class
    
    Partial Public Class ProductosDataTable
        
        Private columnId_producto As Global.System.Data.DataColumn
        
        Private columnReferencia As Global.System.Data.DataColumn
        
        Private columnId_proveedor As Global.System.Data.DataColumn
        
        Private columnnContabilidad As Global.System.Data.DataColumn
        
        Private columnStock As Global.System.Data.DataColumn
        
        Private columnStock_Minimo As Global.System.Data.DataColumn
        
        Private columnHoras_espectativa_vida As Global.System.Data.DataColumn
        
        Private columnCIF As Global.System.Data.DataColumn
        
        Private columnD_fisico As Global.System.Data.DataColumn
        
        Private columnD_liquido As Global.System.Data.DataColumn
        
        Private columnMetros_cuadrados As Global.System.Data.DataColumn
        
        Private columnLongitud As Global.System.Data.DataColumn
        
        Private columnAnchura As Global.System.Data.DataColumn
        
        Private columnId_grupo_producto As Global.System.Data.DataColumn
        
        Private columnId_subgrupo_concepto As Global.System.Data.DataColumn
        
        Private columnGrupo_producto As Global.System.Data.DataColumn
        
        Private columnSubgrupo_producto As Global.System.Data.DataColumn
        
        Private columnProducto_cliente As Global.System.Data.DataColumn
        
        Private columnFoto_producto As Global.System.Data.DataColumn
        
        Private columnPuesto_producto As Global.System.Data.DataColumn
        
        Private columnUlt_num_producto As Global.System.Data.DataColumn
        
        Private columnTipo_producto As Global.System.Data.DataColumn
        
        Private columnId_unidad_calculo As Global.System.Data.DataColumn
        
        Private columnId_unidad_compra As Global.System.Data.DataColumn
        
        Private columnId_unidad_venta As Global.System.Data.DataColumn
        
        Private columnFecha_inicio_descuento_fami As Global.System.Data.DataColumn
        
        Private columnCuenta_venta_entro_UE As Global.System.Data.DataColumn
        
        Private columnCuenta_venta_fuera_UE As Global.System.Data.DataColumn
        
        Private columnCuenta_compra_norten As Global.System.Data.DataColumn
        
        Private columnCuenta_compra_sur As Global.System.Data.DataColumn
        
        Private columnFec_Baja As Global.System.Data.DataColumn
        
        Private columnFrecuencia_uso_diario As Global.System.Data.DataColumn
        
        Private columnFrecuencia_uso_semanal As Global.System.Data.DataColumn
        
        Private columnCuenta_retencion_IRPF As Global.System.Data.DataColumn
        
        Private columnImporte_coste_prevision As Global.System.Data.DataColumn
        
        Private columnCoste_prev_hora_planta As Global.System.Data.DataColumn
        
        Private columnMes_descuento_fami As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnAltura As Global.System.Data.DataColumn
        
        Private columnVolumen As Global.System.Data.DataColumn
        
        Private columnEspesor As Global.System.Data.DataColumn
        
        Private columnRadio As Global.System.Data.DataColumn
        
        Private columnFormato_2d_neo4j As Global.System.Data.DataColumn
        
        Private columnIdProductoBodega As Global.System.Data.DataColumn
        
        Private columnIdBodega As Global.System.Data.DataColumn
        
        Private columnCantidad As Global.System.Data.DataColumn
        
        Private columnImporte As Global.System.Data.DataColumn
        
        Private columnPrecioId As Global.System.Data.DataColumn
        
        Private columnProductoDesc As Global.System.Data.DataColumn
        
        Private columnCantidadOferta As Global.System.Data.DataColumn
        
        Private columnPorcientoOferta As Global.System.Data.DataColumn
        
        Private columnCambiarPrecio As Global.System.Data.DataColumn
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnUM As Global.System.Data.DataColumn
        
        Private columnTipoPrecio As Global.System.Data.DataColumn
        
        Private columnCantidadMayorista As Global.System.Data.DataColumn
        
        Private columnImporteIva As Global.System.Data.DataColumn
        
        Private columnImporteDescuento As Global.System.Data.DataColumn
        
        Private columnPorcientoDescuento As Global.System.Data.DataColumn
        
        Private columnImporteElaborado As Global.System.Data.DataColumn
        
        Private columnLargo As Global.System.Data.DataColumn
        
        Private columnRespuesta As Global.System.Data.DataColumn
        
        Private columnIdOrdenReparacion As Global.System.Data.DataColumn
        
        Private columnCantidadVendidas As Global.System.Data.DataColumn
        
        Private columnSimular As Global.System.Data.DataColumn
        
        Private columnCombinado As Global.System.Data.DataColumn
        
        Private columnIdMoneda As Global.System.Data.DataColumn
        
        Private columnMoneda As Global.System.Data.DataColumn
        
        Private columnFactor As Global.System.Data.DataColumn
        
        Private columnMonedasBilletes As Global.System.Data.DataColumn
        
        Private columnVencidoId As Global.System.Data.DataColumn
        
        Private columnSerialesProdSerieEntradas As Global.System.Data.DataColumn
        
        Private columnIdMonedaBilletes As Global.System.Data.DataColumn
        
        Private columnBuscar As Global.System.Data.DataColumn
        
        Private columnDocumentoOp As Global.System.Data.DataColumn
        
        Private columnMontoReembolso As Global.System.Data.DataColumn
        
        Private columnIsDroped As Global.System.Data.DataColumn
        
        Private columnFacturar As Global.System.Data.DataColumn
        
        Private columnAcumulativo As Global.System.Data.DataColumn
        
        Private columnSerialesProdSerieSalidas As Global.System.Data.DataColumn
        
        Private columnEspecificacionesP As Global.System.Data.DataColumn
        
        Private columnIdDocumentoCotizacion As Global.System.Data.DataColumn
        
        Private columnExportadoD As Global.System.Data.DataColumn
        
        Private columnIdMonedaImporteOrigen As Global.System.Data.DataColumn
        
        Private columnEntreCalles As Global.System.Data.DataColumn
        
        Private columnConsecutivo As Global.System.Data.DataColumn
        
        Private columnPais As Global.System.Data.DataColumn
        
        Private columnIdPais As Global.System.Data.DataColumn
        
        Private columnIdCliente As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Productos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Id_productoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_producto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Id_proveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_proveedor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property nContabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnContabilidad
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Stock_MinimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_Minimo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Horas_espectativa_vidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoras_espectativa_vida
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIF
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property D_fisicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_fisico
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property D_liquidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_liquido
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Metros_cuadradosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetros_cuadrados
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LongitudColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLongitud
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AnchuraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnchura
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Id_grupo_productoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_grupo_producto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Id_subgrupo_conceptoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_subgrupo_concepto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Grupo_productoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo_producto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Subgrupo_productoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubgrupo_producto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Producto_clienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProducto_cliente
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Foto_productoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoto_producto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Puesto_productoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuesto_producto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Ult_num_productoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUlt_num_producto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Tipo_productoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_producto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Id_unidad_calculoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_unidad_calculo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Id_unidad_compraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_unidad_compra
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Id_unidad_ventaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_unidad_venta
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Fecha_inicio_descuento_famiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_inicio_descuento_fami
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cuenta_venta_entro_UEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_venta_entro_UE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cuenta_venta_fuera_UEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_venta_fuera_UE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cuenta_compra_nortenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_compra_norten
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cuenta_compra_surColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_compra_sur
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Fec_BajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFec_Baja
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Frecuencia_uso_diarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrecuencia_uso_diario
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Frecuencia_uso_semanalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrecuencia_uso_semanal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cuenta_retencion_IRPFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_retencion_IRPF
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe_coste_previsionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_coste_prevision
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Coste_prev_hora_plantaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoste_prev_hora_planta
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Mes_descuento_famiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMes_descuento_fami
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AlturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltura
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VolumenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVolumen
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EspesorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEspesor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RadioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRadio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Formato_2d_neo4jColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormato_2d_neo4j
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdProductoBodegaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdProductoBodega
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdProductoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDProducto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdBodegaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdBodega
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PrecioIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ProductoDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductoDesc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CantidadOfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidadOferta
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PorcientoOfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcientoOferta
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CambiarPrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCambiarPrecio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TipoPrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoPrecio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CantidadMayoristaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidadMayorista
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImporteIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteIva
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImporteDescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteDescuento
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PorcientoDescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcientoDescuento
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImporteElaboradoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteElaborado
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLargo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RespuestaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdOrdenReparacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdOrdenReparacion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CantidadVendidasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidadVendidas
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SimularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSimular
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCombinado
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdMonedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdMoneda
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MonedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MonedasBilletesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonedasBilletes
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VencidoIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVencidoId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SerialesProdSerieEntradasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialesProdSerieEntradas
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdMonedaBilletesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdMonedaBilletes
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BuscarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuscar
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DocumentoOpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentoOp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MontoReembolsoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoReembolso
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IsDropedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsDroped
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FacturarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacturar
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AcumulativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcumulativo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SerialesProdSerieSalidasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialesProdSerieSalidas
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EspecificacionesPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEspecificacionesP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdDocumentoCotizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdDocumentoCotizacion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ExportadoDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExportadoD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdMonedaImporteOrigenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdMonedaImporteOrigen
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EntreCallesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntreCalles
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ConsecutivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsecutivo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPais
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdPaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdPais
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCliente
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProductosRow2
            Get
                Return CType(Me.Rows(index),ProductosRow2)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddProductosRow(ByVal row As ProductosRow2)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewProductosRow() As ProductosRow2
            Return CType(Me.NewRow,ProductosRow2)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProductosDataTable = CType(MyBase.Clone,ProductosDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProductosDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProductosRow2(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProductosRow2)
        End Function

    End Class
    
    Partial Public Class ClientesRow2
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClientes = CType(Me.Table,ClientesDataTable)
        End Sub

    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FARM_SalesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

    End Class
    
    Partial Public Class FormaFarmaceuticaRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._formaFarmaceuticaTable = CType(Me.Table,FARM_FormasFarmaceuticasDataTable)
        End Sub

    End Class
    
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
