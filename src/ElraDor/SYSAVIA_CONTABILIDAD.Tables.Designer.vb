Namespace ElraDor
Partial Friend Class SYSAVIA_CONTABILIDAD
    Inherits Global.System.Data.DataSet
    
    Private tableBancos As BancosDataTable
    
    Private tableCHEQUES As CHEQUESDataTable
    
    Private tableCUENTAS2 As CUENTAS2DataTable
    
    Private tableCamposPersonalizados As CamposPersonalizadosDataTable
    
    Private tableCatalogos1 As Catalogos1DataTable
    
    Private tableCobrosADepositar As CobrosADepositarDataTable
    
    Private tableInfoAdicional_Cheques As InfoAdicional_ChequesDataTable
    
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
    Public ReadOnly Property Bancos() As BancosDataTable
        Get
            Return Me.tableBancos
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property CHEQUES() As CHEQUESDataTable
        Get
            Return Me.tableCHEQUES
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property CUENTAS2() As CUENTAS2DataTable
        Get
            Return Me.tableCUENTAS2
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property CamposPersonalizados() As CamposPersonalizadosDataTable
        Get
            Return Me.tableCamposPersonalizados
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Catalogos1() As Catalogos1DataTable
        Get
            Return Me.tableCatalogos1
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property CobrosADepositar() As CobrosADepositarDataTable
        Get
            Return Me.tableCobrosADepositar
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property InfoAdicional_Cheques() As InfoAdicional_ChequesDataTable
        Get
            Return Me.tableInfoAdicional_Cheques
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "SYSAVIA_CONTABILIDAD"
        Me.tableBancos = New BancosDataTable()
        MyBase.Tables.Add(Me.tableBancos)
        Me.tableCHEQUES = New CHEQUESDataTable()
        MyBase.Tables.Add(Me.tableCHEQUES)
        Me.tableCUENTAS2 = New CUENTAS2DataTable()
        MyBase.Tables.Add(Me.tableCUENTAS2)
        Me.tableCamposPersonalizados = New CamposPersonalizadosDataTable()
        MyBase.Tables.Add(Me.tableCamposPersonalizados)
        Me.tableCatalogos1 = New Catalogos1DataTable()
        MyBase.Tables.Add(Me.tableCatalogos1)
        Me.tableCobrosADepositar = New CobrosADepositarDataTable()
        MyBase.Tables.Add(Me.tableCobrosADepositar)
        Me.tableInfoAdicional_Cheques = New InfoAdicional_ChequesDataTable()
        MyBase.Tables.Add(Me.tableInfoAdicional_Cheques)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableBancos = CType(MyBase.Tables("Bancos"),BancosDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableBancos) Is Nothing)) Then
            Me.tableBancos.InitVars()
        End If
        Me.tableCHEQUES = CType(MyBase.Tables("CHEQUES"),CHEQUESDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableCHEQUES) Is Nothing)) Then
            Me.tableCHEQUES.InitVars()
        End If
        Me.tableCUENTAS2 = CType(MyBase.Tables("CUENTAS2"),CUENTAS2DataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableCUENTAS2) Is Nothing)) Then
            Me.tableCUENTAS2.InitVars()
        End If
        Me.tableCamposPersonalizados = CType(MyBase.Tables("CamposPersonalizados"),CamposPersonalizadosDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableCamposPersonalizados) Is Nothing)) Then
            Me.tableCamposPersonalizados.InitVars()
        End If
        Me.tableCatalogos1 = CType(MyBase.Tables("Catalogos1"),Catalogos1DataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableCatalogos1) Is Nothing)) Then
            Me.tableCatalogos1.InitVars()
        End If
        Me.tableCobrosADepositar = CType(MyBase.Tables("CobrosADepositar"),CobrosADepositarDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableCobrosADepositar) Is Nothing)) Then
            Me.tableCobrosADepositar.InitVars()
        End If
        Me.tableInfoAdicional_Cheques = CType(MyBase.Tables("InfoAdicional_Cheques"),InfoAdicional_ChequesDataTable)
        If ((initTable = True)  _
                    AndAlso (Not (Me.tableInfoAdicional_Cheques) Is Nothing)) Then
            Me.tableInfoAdicional_Cheques.InitVars()
        End If
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class BancosDataTable
        Inherits Global.System.Data.TypedTableBase(Of BancosRow2)
        
        Private columnNOMBRE_BANCO As Global.System.Data.DataColumn
        
        Private columnNOMBRE_CORTO As Global.System.Data.DataColumn
        
        Private columnPORCENTAJE_COBRO As Global.System.Data.DataColumn
        
        Private columnCTA_BANCO As Global.System.Data.DataColumn
        
        Private columnTIPO_TARJETA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Bancos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NOMBRE_BANCOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_BANCO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NOMBRE_CORTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_CORTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PORCENTAJE_COBROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPORCENTAJE_COBRO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CTA_BANCOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTA_BANCO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TIPO_TARJETAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPO_TARJETA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BancosRow2
            Get
                Return CType(Me.Rows(index),BancosRow2)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddBancosRow(ByVal row As BancosRow2)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewBancosRow() As BancosRow2
            Return CType(Me.NewRow,BancosRow2)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BancosDataTable = CType(MyBase.Clone,BancosDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BancosDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNOMBRE_BANCO = MyBase.Columns("NOMBRE_BANCO")
            Me.columnNOMBRE_CORTO = MyBase.Columns("NOMBRE_CORTO")
            Me.columnPORCENTAJE_COBRO = MyBase.Columns("PORCENTAJE_COBRO")
            Me.columnCTA_BANCO = MyBase.Columns("CTA_BANCO")
            Me.columnTIPO_TARJETA = MyBase.Columns("TIPO_TARJETA")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNOMBRE_BANCO = New Global.System.Data.DataColumn("NOMBRE_BANCO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_BANCO)
            Me.columnNOMBRE_CORTO = New Global.System.Data.DataColumn("NOMBRE_CORTO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_CORTO)
            Me.columnPORCENTAJE_COBRO = New Global.System.Data.DataColumn("PORCENTAJE_COBRO", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPORCENTAJE_COBRO)
            Me.columnCTA_BANCO = New Global.System.Data.DataColumn("CTA_BANCO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTA_BANCO)
            Me.columnTIPO_TARJETA = New Global.System.Data.DataColumn("TIPO_TARJETA", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPO_TARJETA)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BancosRow2(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BancosRow2)
        End Function

    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CHEQUESDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChequeRow)
        
        Private columnMONTO_CHEQUES As Global.System.Data.DataColumn
        
        Private columnNO_CHEQUE As Global.System.Data.DataColumn
        
        Private columnBENEFICIARIO As Global.System.Data.DataColumn
        
        Private columnMONTO_LETRAS As Global.System.Data.DataColumn
        
        Private columnTELEFONO As Global.System.Data.DataColumn
        
        Private columnCOD_USR As Global.System.Data.DataColumn
        
        Private columnUSUARIO As Global.System.Data.DataColumn
        
        Private columnCOD_USR_ANULO As Global.System.Data.DataColumn
        
        Private columnUSUARIO_ANULO As Global.System.Data.DataColumn
        
        Private columnFECHA_ANULO As Global.System.Data.DataColumn
        
        Private columnFECHA_ANULADO As Global.System.Data.DataColumn
        
        Private columnUSR_ENTREGA As Global.System.Data.DataColumn
        
        Private columnNOMBRE_CONTADOR As Global.System.Data.DataColumn
        
        Private columnNOMBRE_COLABORADOR As Global.System.Data.DataColumn
        
        Private columnInterest As Global.System.Data.DataColumn
        
        Private columnFee2 As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnIsCleared2 As Global.System.Data.DataColumn
        
        Private columnIsVoided As Global.System.Data.DataColumn
        
        Private columnIsPrinted As Global.System.Data.DataColumn
        
        Private columnDiscount2 As Global.System.Data.DataColumn
        
        Private columnTax As Global.System.Data.DataColumn
        
        Private columnSurcharge2 As Global.System.Data.DataColumn
        
        Private columnBalance2 As Global.System.Data.DataColumn
        
        Private columnMemo2 As Global.System.Data.DataColumn
        
        Private columnCode2 As Global.System.Data.DataColumn
        
        Private columnIssueDate2 As Global.System.Data.DataColumn
        
        Private columnDueText As Global.System.Data.DataColumn
        
        Private columnSigner As Global.System.Data.DataColumn
        
        Private columnTerms As Global.System.Data.DataColumn
        
        Private columnRegion2 As Global.System.Data.DataColumn
        
        Private columnCategory2 As Global.System.Data.DataColumn
        
        Private columnDepartment As Global.System.Data.DataColumn
        
        Private columnSupplier As Global.System.Data.DataColumn
        
        Private columnBank2 As Global.System.Data.DataColumn
        
        Private columnOffice As Global.System.Data.DataColumn
        
        Private columnDivision As Global.System.Data.DataColumn
        
        Private columnSequence As Global.System.Data.DataColumn
        
        Private columnPriority As Global.System.Data.DataColumn
        
        Private columnRank As Global.System.Data.DataColumn
        
        Private columnWeight As Global.System.Data.DataColumn
        
        Private columnID_CHEQUE As Global.System.Data.DataColumn
        
        Private columnFECHA As Global.System.Data.DataColumn
        
        Private columnID_SERIE As Global.System.Data.DataColumn
        
        Private columnNO_CUENTA As Global.System.Data.DataColumn
        
        Private columnAUXILIAR As Global.System.Data.DataColumn
        
        Private columnCod_Cliente As Global.System.Data.DataColumn
        
        Private columnCod_Proveedor As Global.System.Data.DataColumn
        
        Private columnDueDate As Global.System.Data.DataColumn
        
        Private columnDepositDate As Global.System.Data.DataColumn
        
        Private columnCurrency As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnReceivedDate As Global.System.Data.DataColumn
        
        Private columnClearedDate As Global.System.Data.DataColumn
        
        Private columnFee As Global.System.Data.DataColumn
        
        Private columnBalance As Global.System.Data.DataColumn
        
        Private columnReference As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnDiscount As Global.System.Data.DataColumn
        
        Private columnHolder As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnCreatedDate As Global.System.Data.DataColumn
        
        Private columnIsCleared As Global.System.Data.DataColumn
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnSurcharge As Global.System.Data.DataColumn
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnConcept As Global.System.Data.DataColumn
        
        Private columnBranch As Global.System.Data.DataColumn
        
        Private columnUpdatedDate As Global.System.Data.DataColumn
        
        Private columnOwner As Global.System.Data.DataColumn
        
        Private columnRegion As Global.System.Data.DataColumn
        
        Private columnCountry As Global.System.Data.DataColumn
        
        Private columnIsDeposited As Global.System.Data.DataColumn
        
        Private columnIsRejected As Global.System.Data.DataColumn
        
        Private columnObservation As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        Private columnMemo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CHEQUES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MONTO_CHEQUESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONTO_CHEQUES
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NO_CHEQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO_CHEQUE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BENEFICIARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBENEFICIARIO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MONTO_LETRASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONTO_LETRAS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TELEFONOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTELEFONO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property COD_USRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_USR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property USUARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSUARIO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property COD_USR_ANULOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_USR_ANULO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property USUARIO_ANULOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSUARIO_ANULO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FECHA_ANULOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA_ANULO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FECHA_ANULADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA_ANULADO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property USR_ENTREGAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSR_ENTREGA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NOMBRE_CONTADORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_CONTADOR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NOMBRE_COLABORADORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE_COLABORADOR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property InterestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInterest
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Fee2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFee2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IsCleared2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsCleared2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IsVoidedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsVoided
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IsPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPrinted
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Discount2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscount2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Surcharge2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurcharge2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Balance2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalance2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Memo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemo2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Code2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IssueDate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssueDate2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DueTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDueText
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SignerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSigner
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TermsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerms
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Region2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegion2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Category2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DepartmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartment
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SupplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupplier
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Bank2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBank2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOffice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivision
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SequenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSequence
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PriorityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriority
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRank
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property WeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ID_CHEQUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_CHEQUE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FECHAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ID_SERIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_SERIE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NO_CUENTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO_CUENTA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AUXILIARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUXILIAR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cod_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Cliente
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cod_ProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Proveedor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDueDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DepositDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepositDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrency
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ReceivedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceivedDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ClearedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClearedDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFee
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalance
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property HolderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHolder
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CreatedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IsClearedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsCleared
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SurchargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurcharge
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FolioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ConceptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcept
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBranch
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UpdatedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdatedDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OwnerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwner
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RegionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IsDepositedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsDeposited
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IsRejectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRejected
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ObservationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservation
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ChequeRow
            Get
                Return CType(Me.Rows(index),ChequeRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddCHEQUESRow(ByVal row As ChequeRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewCHEQUESRow() As ChequeRow
            Return CType(Me.NewRow,ChequeRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CHEQUESDataTable = CType(MyBase.Clone,CHEQUESDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CHEQUESDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMONTO_CHEQUES = MyBase.Columns("MONTO_CHEQUES")
            Me.columnNO_CHEQUE = MyBase.Columns("NO_CHEQUE")
            Me.columnBENEFICIARIO = MyBase.Columns("BENEFICIARIO")
            Me.columnMONTO_LETRAS = MyBase.Columns("MONTO_LETRAS")
            Me.columnTELEFONO = MyBase.Columns("TELEFONO")
            Me.columnCOD_USR = MyBase.Columns("COD_USR")
            Me.columnUSUARIO = MyBase.Columns("USUARIO")
            Me.columnCOD_USR_ANULO = MyBase.Columns("COD_USR_ANULO")
            Me.columnUSUARIO_ANULO = MyBase.Columns("USUARIO_ANULO")
            Me.columnFECHA_ANULO = MyBase.Columns("FECHA_ANULO")
            Me.columnFECHA_ANULADO = MyBase.Columns("FECHA_ANULADO")
            Me.columnUSR_ENTREGA = MyBase.Columns("USR_ENTREGA")
            Me.columnNOMBRE_CONTADOR = MyBase.Columns("NOMBRE_CONTADOR")
            Me.columnNOMBRE_COLABORADOR = MyBase.Columns("NOMBRE_COLABORADOR")
            Me.columnInterest = MyBase.Columns("Interest")
            Me.columnFee2 = MyBase.Columns("Fee2")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnIsCleared2 = MyBase.Columns("IsCleared2")
            Me.columnIsVoided = MyBase.Columns("IsVoided")
            Me.columnIsPrinted = MyBase.Columns("IsPrinted")
            Me.columnDiscount2 = MyBase.Columns("Discount2")
            Me.columnTax = MyBase.Columns("Tax")
            Me.columnSurcharge2 = MyBase.Columns("Surcharge2")
            Me.columnBalance2 = MyBase.Columns("Balance2")
            Me.columnMemo2 = MyBase.Columns("Memo2")
            Me.columnCode2 = MyBase.Columns("Code2")
            Me.columnIssueDate2 = MyBase.Columns("IssueDate2")
            Me.columnDueText = MyBase.Columns("DueText")
            Me.columnSigner = MyBase.Columns("Signer")
            Me.columnTerms = MyBase.Columns("Terms")
            Me.columnRegion2 = MyBase.Columns("Region2")
            Me.columnCategory2 = MyBase.Columns("Category2")
            Me.columnDepartment = MyBase.Columns("Department")
            Me.columnSupplier = MyBase.Columns("Supplier")
            Me.columnBank2 = MyBase.Columns("Bank2")
            Me.columnOffice = MyBase.Columns("Office")
            Me.columnDivision = MyBase.Columns("Division")
            Me.columnSequence = MyBase.Columns("Sequence")
            Me.columnPriority = MyBase.Columns("Priority")
            Me.columnRank = MyBase.Columns("Rank")
            Me.columnWeight = MyBase.Columns("Weight")
            Me.columnID_CHEQUE = MyBase.Columns("ID_CHEQUE")
            Me.columnFECHA = MyBase.Columns("FECHA")
            Me.columnID_SERIE = MyBase.Columns("ID_SERIE")
            Me.columnNO_CUENTA = MyBase.Columns("NO_CUENTA")
            Me.columnAUXILIAR = MyBase.Columns("AUXILIAR")
            Me.columnCod_Cliente = MyBase.Columns("Cod_Cliente")
            Me.columnCod_Proveedor = MyBase.Columns("Cod_Proveedor")
            Me.columnDueDate = MyBase.Columns("DueDate")
            Me.columnDepositDate = MyBase.Columns("DepositDate")
            Me.columnCurrency = MyBase.Columns("Currency")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnReceivedDate = MyBase.Columns("ReceivedDate")
            Me.columnClearedDate = MyBase.Columns("ClearedDate")
            Me.columnFee = MyBase.Columns("Fee")
            Me.columnBalance = MyBase.Columns("Balance")
            Me.columnReference = MyBase.Columns("Reference")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnHolder = MyBase.Columns("Holder")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnCreatedDate = MyBase.Columns("CreatedDate")
            Me.columnIsCleared = MyBase.Columns("IsCleared")
            Me.columnCode = MyBase.Columns("Code")
            Me.columnSurcharge = MyBase.Columns("Surcharge")
            Me.columnFolio = MyBase.Columns("Folio")
            Me.columnConcept = MyBase.Columns("Concept")
            Me.columnBranch = MyBase.Columns("Branch")
            Me.columnUpdatedDate = MyBase.Columns("UpdatedDate")
            Me.columnOwner = MyBase.Columns("Owner")
            Me.columnRegion = MyBase.Columns("Region")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnIsDeposited = MyBase.Columns("IsDeposited")
            Me.columnIsRejected = MyBase.Columns("IsRejected")
            Me.columnObservation = MyBase.Columns("Observation")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnMemo = MyBase.Columns("Memo")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMONTO_CHEQUES = New Global.System.Data.DataColumn("MONTO_CHEQUES", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONTO_CHEQUES)
            Me.columnNO_CHEQUE = New Global.System.Data.DataColumn("NO_CHEQUE", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO_CHEQUE)
            Me.columnBENEFICIARIO = New Global.System.Data.DataColumn("BENEFICIARIO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBENEFICIARIO)
            Me.columnMONTO_LETRAS = New Global.System.Data.DataColumn("MONTO_LETRAS", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONTO_LETRAS)
            Me.columnTELEFONO = New Global.System.Data.DataColumn("TELEFONO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTELEFONO)
            Me.columnCOD_USR = New Global.System.Data.DataColumn("COD_USR", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_USR)
            Me.columnUSUARIO = New Global.System.Data.DataColumn("USUARIO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSUARIO)
            Me.columnCOD_USR_ANULO = New Global.System.Data.DataColumn("COD_USR_ANULO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_USR_ANULO)
            Me.columnUSUARIO_ANULO = New Global.System.Data.DataColumn("USUARIO_ANULO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSUARIO_ANULO)
            Me.columnFECHA_ANULO = New Global.System.Data.DataColumn("FECHA_ANULO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA_ANULO)
            Me.columnFECHA_ANULADO = New Global.System.Data.DataColumn("FECHA_ANULADO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA_ANULADO)
            Me.columnUSR_ENTREGA = New Global.System.Data.DataColumn("USR_ENTREGA", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSR_ENTREGA)
            Me.columnNOMBRE_CONTADOR = New Global.System.Data.DataColumn("NOMBRE_CONTADOR", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_CONTADOR)
            Me.columnNOMBRE_COLABORADOR = New Global.System.Data.DataColumn("NOMBRE_COLABORADOR", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE_COLABORADOR)
            Me.columnInterest = New Global.System.Data.DataColumn("Interest", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterest)
            Me.columnFee2 = New Global.System.Data.DataColumn("Fee2", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFee2)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnIsCleared2 = New Global.System.Data.DataColumn("IsCleared2", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCleared2)
            Me.columnIsVoided = New Global.System.Data.DataColumn("IsVoided", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsVoided)
            Me.columnIsPrinted = New Global.System.Data.DataColumn("IsPrinted", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPrinted)
            Me.columnDiscount2 = New Global.System.Data.DataColumn("Discount2", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount2)
            Me.columnTax = New Global.System.Data.DataColumn("Tax", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax)
            Me.columnSurcharge2 = New Global.System.Data.DataColumn("Surcharge2", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurcharge2)
            Me.columnBalance2 = New Global.System.Data.DataColumn("Balance2", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalance2)
            Me.columnMemo2 = New Global.System.Data.DataColumn("Memo2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemo2)
            Me.columnCode2 = New Global.System.Data.DataColumn("Code2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode2)
            Me.columnIssueDate2 = New Global.System.Data.DataColumn("IssueDate2", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueDate2)
            Me.columnDueText = New Global.System.Data.DataColumn("DueText", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDueText)
            Me.columnSigner = New Global.System.Data.DataColumn("Signer", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSigner)
            Me.columnTerms = New Global.System.Data.DataColumn("Terms", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerms)
            Me.columnRegion2 = New Global.System.Data.DataColumn("Region2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegion2)
            Me.columnCategory2 = New Global.System.Data.DataColumn("Category2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory2)
            Me.columnDepartment = New Global.System.Data.DataColumn("Department", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartment)
            Me.columnSupplier = New Global.System.Data.DataColumn("Supplier", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplier)
            Me.columnBank2 = New Global.System.Data.DataColumn("Bank2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBank2)
            Me.columnOffice = New Global.System.Data.DataColumn("Office", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffice)
            Me.columnDivision = New Global.System.Data.DataColumn("Division", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivision)
            Me.columnSequence = New Global.System.Data.DataColumn("Sequence", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSequence)
            Me.columnPriority = New Global.System.Data.DataColumn("Priority", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriority)
            Me.columnRank = New Global.System.Data.DataColumn("Rank", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRank)
            Me.columnWeight = New Global.System.Data.DataColumn("Weight", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight)
            Me.columnID_CHEQUE = New Global.System.Data.DataColumn("ID_CHEQUE", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_CHEQUE)
            Me.columnFECHA = New Global.System.Data.DataColumn("FECHA", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA)
            Me.columnID_SERIE = New Global.System.Data.DataColumn("ID_SERIE", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_SERIE)
            Me.columnNO_CUENTA = New Global.System.Data.DataColumn("NO_CUENTA", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO_CUENTA)
            Me.columnAUXILIAR = New Global.System.Data.DataColumn("AUXILIAR", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUXILIAR)
            Me.columnCod_Cliente = New Global.System.Data.DataColumn("Cod_Cliente", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Cliente)
            Me.columnCod_Proveedor = New Global.System.Data.DataColumn("Cod_Proveedor", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Proveedor)
            Me.columnDueDate = New Global.System.Data.DataColumn("DueDate", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDueDate)
            Me.columnDepositDate = New Global.System.Data.DataColumn("DepositDate", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositDate)
            Me.columnCurrency = New Global.System.Data.DataColumn("Currency", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrency)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnReceivedDate = New Global.System.Data.DataColumn("ReceivedDate", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivedDate)
            Me.columnClearedDate = New Global.System.Data.DataColumn("ClearedDate", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClearedDate)
            Me.columnFee = New Global.System.Data.DataColumn("Fee", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFee)
            Me.columnBalance = New Global.System.Data.DataColumn("Balance", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalance)
            Me.columnReference = New Global.System.Data.DataColumn("Reference", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnDiscount = New Global.System.Data.DataColumn("Discount", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount)
            Me.columnHolder = New Global.System.Data.DataColumn("Holder", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHolder)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnCreatedDate = New Global.System.Data.DataColumn("CreatedDate", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedDate)
            Me.columnIsCleared = New Global.System.Data.DataColumn("IsCleared", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCleared)
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnSurcharge = New Global.System.Data.DataColumn("Surcharge", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurcharge)
            Me.columnFolio = New Global.System.Data.DataColumn("Folio", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolio)
            Me.columnConcept = New Global.System.Data.DataColumn("Concept", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcept)
            Me.columnBranch = New Global.System.Data.DataColumn("Branch", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranch)
            Me.columnUpdatedDate = New Global.System.Data.DataColumn("UpdatedDate", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdatedDate)
            Me.columnOwner = New Global.System.Data.DataColumn("Owner", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwner)
            Me.columnRegion = New Global.System.Data.DataColumn("Region", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegion)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnIsDeposited = New Global.System.Data.DataColumn("IsDeposited", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDeposited)
            Me.columnIsRejected = New Global.System.Data.DataColumn("IsRejected", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsRejected)
            Me.columnObservation = New Global.System.Data.DataColumn("Observation", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservation)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnMemo = New Global.System.Data.DataColumn("Memo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemo)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ChequeRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ChequeRow)
        End Function

    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CUENTAS2DataTable
        Inherits Global.System.Data.TypedTableBase(Of CUENTAS2Row)
        
        Private columnAmount01 As Global.System.Data.DataColumn
        
        Private columnAmount02 As Global.System.Data.DataColumn
        
        Private columnAmount03 As Global.System.Data.DataColumn
        
        Private columnAmount04 As Global.System.Data.DataColumn
        
        Private columnAmount05 As Global.System.Data.DataColumn
        
        Private columnText01 As Global.System.Data.DataColumn
        
        Private columnText02 As Global.System.Data.DataColumn
        
        Private columnText03 As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnAmount06 As Global.System.Data.DataColumn
        
        Private columnAmount07 As Global.System.Data.DataColumn
        
        Private columnAmount08 As Global.System.Data.DataColumn
        
        Private columnAmount09 As Global.System.Data.DataColumn
        
        Private columnAmount10 As Global.System.Data.DataColumn
        
        Private columnAmount11 As Global.System.Data.DataColumn
        
        Private columnAmount12 As Global.System.Data.DataColumn
        
        Private columnAmount13 As Global.System.Data.DataColumn
        
        Private columnAmount14 As Global.System.Data.DataColumn
        
        Private columnAmount15 As Global.System.Data.DataColumn
        
        Private columnAmount16 As Global.System.Data.DataColumn
        
        Private columnAmount17 As Global.System.Data.DataColumn
        
        Private columnAmount18 As Global.System.Data.DataColumn
        
        Private columnAmount19 As Global.System.Data.DataColumn
        
        Private columnAmount20 As Global.System.Data.DataColumn
        
        Private columnAmount21 As Global.System.Data.DataColumn
        
        Private columnAmount22 As Global.System.Data.DataColumn
        
        Private columnAmount23 As Global.System.Data.DataColumn
        
        Private columnAmount24 As Global.System.Data.DataColumn
        
        Private columnAmount25 As Global.System.Data.DataColumn
        
        Private columnAmount26 As Global.System.Data.DataColumn
        
        Private columnAmount27 As Global.System.Data.DataColumn
        
        Private columnAmount28 As Global.System.Data.DataColumn
        
        Private columnAmount29 As Global.System.Data.DataColumn
        
        Private columnAmount30 As Global.System.Data.DataColumn
        
        Private columnAmount31 As Global.System.Data.DataColumn
        
        Private columnText04 As Global.System.Data.DataColumn
        
        Private columnText05 As Global.System.Data.DataColumn
        
        Private columnText06 As Global.System.Data.DataColumn
        
        Private columnText07 As Global.System.Data.DataColumn
        
        Private columnText08 As Global.System.Data.DataColumn
        
        Private columnAmount32 As Global.System.Data.DataColumn
        
        Private columnAmount33 As Global.System.Data.DataColumn
        
        Private columnAmount34 As Global.System.Data.DataColumn
        
        Private columnAmount35 As Global.System.Data.DataColumn
        
        Private columnAmount36 As Global.System.Data.DataColumn
        
        Private columnAmount37 As Global.System.Data.DataColumn
        
        Private columnAmount38 As Global.System.Data.DataColumn
        
        Private columnCAgrupador1 As Global.System.Data.DataColumn
        
        Private columnCAgrupador2 As Global.System.Data.DataColumn
        
        Private columnCAgrupador3 As Global.System.Data.DataColumn
        
        Private columnCAgrupador4 As Global.System.Data.DataColumn
        
        Private columnCfactor_presup As Global.System.Data.DataColumn
        
        Private columnCMonedas As Global.System.Data.DataColumn
        
        Private columnCCliente As Global.System.Data.DataColumn
        
        Private columnCDepartamento As Global.System.Data.DataColumn
        
        Private columnCAfectable As Global.System.Data.DataColumn
        
        Private columnCTipoCuenta As Global.System.Data.DataColumn
        
        Private columnCTipoAuxiliar As Global.System.Data.DataColumn
        
        Private columnCRequierePST As Global.System.Data.DataColumn
        
        Private columnCflujo As Global.System.Data.DataColumn
        
        Private columnCflujo2 As Global.System.Data.DataColumn
        
        Private columnCTipo As Global.System.Data.DataColumn
        
        Private columnCaagrupador2 As Global.System.Data.DataColumn
        
        Private columnCaagrupador1 As Global.System.Data.DataColumn
        
        Private columnCaagrupador4 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CUENTAS2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount01
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount02
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount03
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount04
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount05
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Text01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText01
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Text02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText02
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Text03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText03
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount06
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount07
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount08
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount09
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount11
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount12
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount13
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount14
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount15
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount16
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount17
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount18
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount19
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount20
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount21
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount22
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount23
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount24
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount25
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount26
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount27
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount28
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount29
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount30
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount31
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Text04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText04
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Text05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText05
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Text06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText06
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Text07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText07
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Text08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnText08
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount32
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount33
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount34
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount35Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount35
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount36Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount36
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount37Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount37
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Amount38Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount38
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CAgrupador1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAgrupador1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CAgrupador2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAgrupador2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CAgrupador3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAgrupador3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CAgrupador4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAgrupador4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cfactor_presupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCfactor_presup
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CMonedasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCMonedas
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCliente
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CDepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCDepartamento
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CAfectableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAfectable
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CTipoCuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTipoCuenta
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CTipoAuxiliarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTipoAuxiliar
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CRequierePSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRequierePST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CflujoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCflujo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cflujo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCflujo2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CTipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTipo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Caagrupador2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaagrupador2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Caagrupador1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaagrupador1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Caagrupador4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaagrupador4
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CUENTAS2Row
            Get
                Return CType(Me.Rows(index),CUENTAS2Row)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddCUENTAS2Row(ByVal row As CUENTAS2Row)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewCUENTAS2Row() As CUENTAS2Row
            Return CType(Me.NewRow,CUENTAS2Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CUENTAS2DataTable = CType(MyBase.Clone,CUENTAS2DataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CUENTAS2DataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAmount01 = MyBase.Columns("Amount01")
            Me.columnAmount02 = MyBase.Columns("Amount02")
            Me.columnAmount03 = MyBase.Columns("Amount03")
            Me.columnAmount04 = MyBase.Columns("Amount04")
            Me.columnAmount05 = MyBase.Columns("Amount05")
            Me.columnText01 = MyBase.Columns("Text01")
            Me.columnText02 = MyBase.Columns("Text02")
            Me.columnText03 = MyBase.Columns("Text03")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnAmount06 = MyBase.Columns("Amount06")
            Me.columnAmount07 = MyBase.Columns("Amount07")
            Me.columnAmount08 = MyBase.Columns("Amount08")
            Me.columnAmount09 = MyBase.Columns("Amount09")
            Me.columnAmount10 = MyBase.Columns("Amount10")
            Me.columnAmount11 = MyBase.Columns("Amount11")
            Me.columnAmount12 = MyBase.Columns("Amount12")
            Me.columnAmount13 = MyBase.Columns("Amount13")
            Me.columnAmount14 = MyBase.Columns("Amount14")
            Me.columnAmount15 = MyBase.Columns("Amount15")
            Me.columnAmount16 = MyBase.Columns("Amount16")
            Me.columnAmount17 = MyBase.Columns("Amount17")
            Me.columnAmount18 = MyBase.Columns("Amount18")
            Me.columnAmount19 = MyBase.Columns("Amount19")
            Me.columnAmount20 = MyBase.Columns("Amount20")
            Me.columnAmount21 = MyBase.Columns("Amount21")
            Me.columnAmount22 = MyBase.Columns("Amount22")
            Me.columnAmount23 = MyBase.Columns("Amount23")
            Me.columnAmount24 = MyBase.Columns("Amount24")
            Me.columnAmount25 = MyBase.Columns("Amount25")
            Me.columnAmount26 = MyBase.Columns("Amount26")
            Me.columnAmount27 = MyBase.Columns("Amount27")
            Me.columnAmount28 = MyBase.Columns("Amount28")
            Me.columnAmount29 = MyBase.Columns("Amount29")
            Me.columnAmount30 = MyBase.Columns("Amount30")
            Me.columnAmount31 = MyBase.Columns("Amount31")
            Me.columnText04 = MyBase.Columns("Text04")
            Me.columnText05 = MyBase.Columns("Text05")
            Me.columnText06 = MyBase.Columns("Text06")
            Me.columnText07 = MyBase.Columns("Text07")
            Me.columnText08 = MyBase.Columns("Text08")
            Me.columnAmount32 = MyBase.Columns("Amount32")
            Me.columnAmount33 = MyBase.Columns("Amount33")
            Me.columnAmount34 = MyBase.Columns("Amount34")
            Me.columnAmount35 = MyBase.Columns("Amount35")
            Me.columnAmount36 = MyBase.Columns("Amount36")
            Me.columnAmount37 = MyBase.Columns("Amount37")
            Me.columnAmount38 = MyBase.Columns("Amount38")
            Me.columnCAgrupador1 = MyBase.Columns("CAgrupador1")
            Me.columnCAgrupador2 = MyBase.Columns("CAgrupador2")
            Me.columnCAgrupador3 = MyBase.Columns("CAgrupador3")
            Me.columnCAgrupador4 = MyBase.Columns("CAgrupador4")
            Me.columnCfactor_presup = MyBase.Columns("Cfactor_presup")
            Me.columnCMonedas = MyBase.Columns("CMonedas")
            Me.columnCCliente = MyBase.Columns("CCliente")
            Me.columnCDepartamento = MyBase.Columns("CDepartamento")
            Me.columnCAfectable = MyBase.Columns("CAfectable")
            Me.columnCTipoCuenta = MyBase.Columns("CTipoCuenta")
            Me.columnCTipoAuxiliar = MyBase.Columns("CTipoAuxiliar")
            Me.columnCRequierePST = MyBase.Columns("CRequierePST")
            Me.columnCflujo = MyBase.Columns("Cflujo")
            Me.columnCflujo2 = MyBase.Columns("Cflujo2")
            Me.columnCTipo = MyBase.Columns("CTipo")
            Me.columnCaagrupador2 = MyBase.Columns("Caagrupador2")
            Me.columnCaagrupador1 = MyBase.Columns("Caagrupador1")
            Me.columnCaagrupador4 = MyBase.Columns("Caagrupador4")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAmount01 = New Global.System.Data.DataColumn("Amount01", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount01)
            Me.columnAmount02 = New Global.System.Data.DataColumn("Amount02", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount02)
            Me.columnAmount03 = New Global.System.Data.DataColumn("Amount03", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount03)
            Me.columnAmount04 = New Global.System.Data.DataColumn("Amount04", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount04)
            Me.columnAmount05 = New Global.System.Data.DataColumn("Amount05", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount05)
            Me.columnText01 = New Global.System.Data.DataColumn("Text01", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText01)
            Me.columnText02 = New Global.System.Data.DataColumn("Text02", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText02)
            Me.columnText03 = New Global.System.Data.DataColumn("Text03", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText03)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate)
            Me.columnAmount06 = New Global.System.Data.DataColumn("Amount06", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount06)
            Me.columnAmount07 = New Global.System.Data.DataColumn("Amount07", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount07)
            Me.columnAmount08 = New Global.System.Data.DataColumn("Amount08", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount08)
            Me.columnAmount09 = New Global.System.Data.DataColumn("Amount09", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount09)
            Me.columnAmount10 = New Global.System.Data.DataColumn("Amount10", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount10)
            Me.columnAmount11 = New Global.System.Data.DataColumn("Amount11", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount11)
            Me.columnAmount12 = New Global.System.Data.DataColumn("Amount12", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount12)
            Me.columnAmount13 = New Global.System.Data.DataColumn("Amount13", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount13)
            Me.columnAmount14 = New Global.System.Data.DataColumn("Amount14", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount14)
            Me.columnAmount15 = New Global.System.Data.DataColumn("Amount15", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount15)
            Me.columnAmount16 = New Global.System.Data.DataColumn("Amount16", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount16)
            Me.columnAmount17 = New Global.System.Data.DataColumn("Amount17", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount17)
            Me.columnAmount18 = New Global.System.Data.DataColumn("Amount18", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount18)
            Me.columnAmount19 = New Global.System.Data.DataColumn("Amount19", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount19)
            Me.columnAmount20 = New Global.System.Data.DataColumn("Amount20", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount20)
            Me.columnAmount21 = New Global.System.Data.DataColumn("Amount21", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount21)
            Me.columnAmount22 = New Global.System.Data.DataColumn("Amount22", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount22)
            Me.columnAmount23 = New Global.System.Data.DataColumn("Amount23", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount23)
            Me.columnAmount24 = New Global.System.Data.DataColumn("Amount24", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount24)
            Me.columnAmount25 = New Global.System.Data.DataColumn("Amount25", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount25)
            Me.columnAmount26 = New Global.System.Data.DataColumn("Amount26", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount26)
            Me.columnAmount27 = New Global.System.Data.DataColumn("Amount27", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount27)
            Me.columnAmount28 = New Global.System.Data.DataColumn("Amount28", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount28)
            Me.columnAmount29 = New Global.System.Data.DataColumn("Amount29", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount29)
            Me.columnAmount30 = New Global.System.Data.DataColumn("Amount30", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount30)
            Me.columnAmount31 = New Global.System.Data.DataColumn("Amount31", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount31)
            Me.columnText04 = New Global.System.Data.DataColumn("Text04", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText04)
            Me.columnText05 = New Global.System.Data.DataColumn("Text05", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText05)
            Me.columnText06 = New Global.System.Data.DataColumn("Text06", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText06)
            Me.columnText07 = New Global.System.Data.DataColumn("Text07", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText07)
            Me.columnText08 = New Global.System.Data.DataColumn("Text08", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText08)
            Me.columnAmount32 = New Global.System.Data.DataColumn("Amount32", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount32)
            Me.columnAmount33 = New Global.System.Data.DataColumn("Amount33", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount33)
            Me.columnAmount34 = New Global.System.Data.DataColumn("Amount34", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount34)
            Me.columnAmount35 = New Global.System.Data.DataColumn("Amount35", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount35)
            Me.columnAmount36 = New Global.System.Data.DataColumn("Amount36", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount36)
            Me.columnAmount37 = New Global.System.Data.DataColumn("Amount37", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount37)
            Me.columnAmount38 = New Global.System.Data.DataColumn("Amount38", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount38)
            Me.columnCAgrupador1 = New Global.System.Data.DataColumn("CAgrupador1", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAgrupador1)
            Me.columnCAgrupador2 = New Global.System.Data.DataColumn("CAgrupador2", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAgrupador2)
            Me.columnCAgrupador3 = New Global.System.Data.DataColumn("CAgrupador3", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAgrupador3)
            Me.columnCAgrupador4 = New Global.System.Data.DataColumn("CAgrupador4", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAgrupador4)
            Me.columnCfactor_presup = New Global.System.Data.DataColumn("Cfactor_presup", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCfactor_presup)
            Me.columnCMonedas = New Global.System.Data.DataColumn("CMonedas", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCMonedas)
            Me.columnCCliente = New Global.System.Data.DataColumn("CCliente", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCliente)
            Me.columnCDepartamento = New Global.System.Data.DataColumn("CDepartamento", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCDepartamento)
            Me.columnCAfectable = New Global.System.Data.DataColumn("CAfectable", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAfectable)
            Me.columnCTipoCuenta = New Global.System.Data.DataColumn("CTipoCuenta", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTipoCuenta)
            Me.columnCTipoAuxiliar = New Global.System.Data.DataColumn("CTipoAuxiliar", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTipoAuxiliar)
            Me.columnCRequierePST = New Global.System.Data.DataColumn("CRequierePST", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRequierePST)
            Me.columnCflujo = New Global.System.Data.DataColumn("Cflujo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCflujo)
            Me.columnCflujo2 = New Global.System.Data.DataColumn("Cflujo2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCflujo2)
            Me.columnCTipo = New Global.System.Data.DataColumn("CTipo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTipo)
            Me.columnCaagrupador2 = New Global.System.Data.DataColumn("Caagrupador2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaagrupador2)
            Me.columnCaagrupador1 = New Global.System.Data.DataColumn("Caagrupador1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaagrupador1)
            Me.columnCaagrupador4 = New Global.System.Data.DataColumn("Caagrupador4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaagrupador4)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CUENTAS2Row(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CUENTAS2Row)
        End Function

    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CamposPersonalizadosDataTable
        Inherits Global.System.Data.TypedTableBase(Of CamposPersonalizadosRow2)
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnCveModuloCamposPers As Global.System.Data.DataColumn
        
        Private columnOrdenCampoPers As Global.System.Data.DataColumn
        
        Private columnCtipoCampoPers As Global.System.Data.DataColumn
        
        Private columnCvalorDefCampoPers As Global.System.Data.DataColumn
        
        Private columnMostrarEnInterfazCampoPers As Global.System.Data.DataColumn
        
        Private columnEtiquetaNombreCampoPers As Global.System.Data.DataColumn
        
        Private columnCmascaraCampoPers As Global.System.Data.DataColumn
        
        Private columnCgrupoCampoPers As Global.System.Data.DataColumn
        
        Private columnEtiquetaDefaultCampoPers As Global.System.Data.DataColumn
        
        Private columnCgrupoAuxiliar As Global.System.Data.DataColumn
        
        Private columnCvalorEsperadoCampoPers As Global.System.Data.DataColumn
        
        Private columnCExpresionCalculoCampoPers As Global.System.Data.DataColumn
        
        Private columnCMensajeErrorValidacionCampoPers As Global.System.Data.DataColumn
        
        Private columnCseccionMenu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CamposPersonalizados"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FolioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CveModuloCamposPersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCveModuloCamposPers
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OrdenCampoPersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrdenCampoPers
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CtipoCampoPersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtipoCampoPers
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CvalorDefCampoPersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCvalorDefCampoPers
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MostrarEnInterfazCampoPersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMostrarEnInterfazCampoPers
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EtiquetaNombreCampoPersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEtiquetaNombreCampoPers
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CmascaraCampoPersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmascaraCampoPers
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CgrupoCampoPersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCgrupoCampoPers
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EtiquetaDefaultCampoPersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEtiquetaDefaultCampoPers
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CgrupoAuxiliarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCgrupoAuxiliar
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CvalorEsperadoCampoPersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCvalorEsperadoCampoPers
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CExpresionCalculoCampoPersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCExpresionCalculoCampoPers
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CMensajeErrorValidacionCampoPersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCMensajeErrorValidacionCampoPers
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CseccionMenuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCseccionMenu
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CamposPersonalizadosRow2
            Get
                Return CType(Me.Rows(index),CamposPersonalizadosRow2)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddCamposPersonalizadosRow(ByVal row As CamposPersonalizadosRow2)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewCamposPersonalizadosRow() As CamposPersonalizadosRow2
            Return CType(Me.NewRow,CamposPersonalizadosRow2)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CamposPersonalizadosDataTable = CType(MyBase.Clone,CamposPersonalizadosDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CamposPersonalizadosDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFolio = MyBase.Columns("Folio")
            Me.columnCveModuloCamposPers = MyBase.Columns("CveModuloCamposPers")
            Me.columnOrdenCampoPers = MyBase.Columns("OrdenCampoPers")
            Me.columnCtipoCampoPers = MyBase.Columns("CtipoCampoPers")
            Me.columnCvalorDefCampoPers = MyBase.Columns("CvalorDefCampoPers")
            Me.columnMostrarEnInterfazCampoPers = MyBase.Columns("MostrarEnInterfazCampoPers")
            Me.columnEtiquetaNombreCampoPers = MyBase.Columns("EtiquetaNombreCampoPers")
            Me.columnCmascaraCampoPers = MyBase.Columns("CmascaraCampoPers")
            Me.columnCgrupoCampoPers = MyBase.Columns("CgrupoCampoPers")
            Me.columnEtiquetaDefaultCampoPers = MyBase.Columns("EtiquetaDefaultCampoPers")
            Me.columnCgrupoAuxiliar = MyBase.Columns("CgrupoAuxiliar")
            Me.columnCvalorEsperadoCampoPers = MyBase.Columns("CvalorEsperadoCampoPers")
            Me.columnCExpresionCalculoCampoPers = MyBase.Columns("CExpresionCalculoCampoPers")
            Me.columnCMensajeErrorValidacionCampoPers = MyBase.Columns("CMensajeErrorValidacionCampoPers")
            Me.columnCseccionMenu = MyBase.Columns("CseccionMenu")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFolio = New Global.System.Data.DataColumn("Folio", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolio)
            Me.columnCveModuloCamposPers = New Global.System.Data.DataColumn("CveModuloCamposPers", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCveModuloCamposPers)
            Me.columnOrdenCampoPers = New Global.System.Data.DataColumn("OrdenCampoPers", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrdenCampoPers)
            Me.columnCtipoCampoPers = New Global.System.Data.DataColumn("CtipoCampoPers", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtipoCampoPers)
            Me.columnCvalorDefCampoPers = New Global.System.Data.DataColumn("CvalorDefCampoPers", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCvalorDefCampoPers)
            Me.columnMostrarEnInterfazCampoPers = New Global.System.Data.DataColumn("MostrarEnInterfazCampoPers", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMostrarEnInterfazCampoPers)
            Me.columnEtiquetaNombreCampoPers = New Global.System.Data.DataColumn("EtiquetaNombreCampoPers", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiquetaNombreCampoPers)
            Me.columnCmascaraCampoPers = New Global.System.Data.DataColumn("CmascaraCampoPers", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmascaraCampoPers)
            Me.columnCgrupoCampoPers = New Global.System.Data.DataColumn("CgrupoCampoPers", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCgrupoCampoPers)
            Me.columnEtiquetaDefaultCampoPers = New Global.System.Data.DataColumn("EtiquetaDefaultCampoPers", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiquetaDefaultCampoPers)
            Me.columnCgrupoAuxiliar = New Global.System.Data.DataColumn("CgrupoAuxiliar", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCgrupoAuxiliar)
            Me.columnCvalorEsperadoCampoPers = New Global.System.Data.DataColumn("CvalorEsperadoCampoPers", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCvalorEsperadoCampoPers)
            Me.columnCExpresionCalculoCampoPers = New Global.System.Data.DataColumn("CExpresionCalculoCampoPers", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCExpresionCalculoCampoPers)
            Me.columnCMensajeErrorValidacionCampoPers = New Global.System.Data.DataColumn("CMensajeErrorValidacionCampoPers", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCMensajeErrorValidacionCampoPers)
            Me.columnCseccionMenu = New Global.System.Data.DataColumn("CseccionMenu", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCseccionMenu)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CamposPersonalizadosRow2(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CamposPersonalizadosRow2)
        End Function

    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Catalogos1DataTable
        Inherits Global.System.Data.TypedTableBase(Of Catalogos1Row2)
        
        Private columnCTipo As Global.System.Data.DataColumn
        
        Private columnConsecutivo As Global.System.Data.DataColumn
        
        Private columnCDescripcion As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Catalogos1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CTipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTipo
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
        Public ReadOnly Property CDescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCDescripcion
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Catalogos1Row2
            Get
                Return CType(Me.Rows(index),Catalogos1Row2)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddCatalogos1Row(ByVal row As Catalogos1Row2)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewCatalogos1Row() As Catalogos1Row2
            Return CType(Me.NewRow,Catalogos1Row2)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Catalogos1DataTable = CType(MyBase.Clone,Catalogos1DataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Catalogos1DataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCTipo = MyBase.Columns("CTipo")
            Me.columnConsecutivo = MyBase.Columns("Consecutivo")
            Me.columnCDescripcion = MyBase.Columns("CDescripcion")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCTipo = New Global.System.Data.DataColumn("CTipo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTipo)
            Me.columnConsecutivo = New Global.System.Data.DataColumn("Consecutivo", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsecutivo)
            Me.columnCDescripcion = New Global.System.Data.DataColumn("CDescripcion", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCDescripcion)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Catalogos1Row2(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Catalogos1Row2)
        End Function

    End Class
    
    Partial Public Class CobrosADepositarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CobrosADepositar"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CobrosADepositarRow
            Get
                Return CType(Me.Rows(index),CobrosADepositarRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewCobrosADepositarRow() As CobrosADepositarRow
            Return CType(Me.NewRow,CobrosADepositarRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CobrosADepositarDataTable = CType(MyBase.Clone,CobrosADepositarDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CobrosADepositarDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CobrosADepositarRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CobrosADepositarRow)
        End Function

    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class InfoAdicional_ChequesDataTable
        Inherits Global.System.Data.TypedTableBase(Of InfoAdicionalChequesRow)
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnIdCuenta As Global.System.Data.DataColumn
        
        Private columnBeneficiario As Global.System.Data.DataColumn
        
        Private columnFirma As Global.System.Data.DataColumn
        
        Private columnReimpreso As Global.System.Data.DataColumn
        
        Private columnFecha_Reimpresion As Global.System.Data.DataColumn
        
        Private columnIdMovimientoBancoCheques As Global.System.Data.DataColumn
        
        Private columnImporteCheque As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "InfoAdicional_Cheques"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FolioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdCuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCuenta
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BeneficiarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeneficiario
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FirmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirma
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ReimpresoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReimpreso
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Fecha_ReimpresionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Reimpresion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IdMovimientoBancoChequesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdMovimientoBancoCheques
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImporteChequeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteCheque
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As InfoAdicionalChequesRow
            Get
                Return CType(Me.Rows(index),InfoAdicionalChequesRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddInfoAdicional_ChequesRow(ByVal row As InfoAdicionalChequesRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewInfoAdicional_ChequesRow() As InfoAdicionalChequesRow
            Return CType(Me.NewRow,InfoAdicionalChequesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InfoAdicional_ChequesDataTable = CType(MyBase.Clone,InfoAdicional_ChequesDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InfoAdicional_ChequesDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFolio = MyBase.Columns("Folio")
            Me.columnIdCuenta = MyBase.Columns("IdCuenta")
            Me.columnBeneficiario = MyBase.Columns("Beneficiario")
            Me.columnFirma = MyBase.Columns("Firma")
            Me.columnReimpreso = MyBase.Columns("Reimpreso")
            Me.columnFecha_Reimpresion = MyBase.Columns("Fecha_Reimpresion")
            Me.columnIdMovimientoBancoCheques = MyBase.Columns("IdMovimientoBancoCheques")
            Me.columnImporteCheque = MyBase.Columns("ImporteCheque")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFolio = New Global.System.Data.DataColumn("Folio", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFolio)
            Me.columnIdCuenta = New Global.System.Data.DataColumn("IdCuenta", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCuenta)
            Me.columnBeneficiario = New Global.System.Data.DataColumn("Beneficiario", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeneficiario)
            Me.columnFirma = New Global.System.Data.DataColumn("Firma", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirma)
            Me.columnReimpreso = New Global.System.Data.DataColumn("Reimpreso", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReimpreso)
            Me.columnFecha_Reimpresion = New Global.System.Data.DataColumn("Fecha_Reimpresion", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Reimpresion)
            Me.columnIdMovimientoBancoCheques = New Global.System.Data.DataColumn("IdMovimientoBancoCheques", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdMovimientoBancoCheques)
            Me.columnImporteCheque = New Global.System.Data.DataColumn("ImporteCheque", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteCheque)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InfoAdicionalChequesRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InfoAdicionalChequesRow)
        End Function

    End Class
    
    Partial Public Class CUENTAS2Row
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._accounts2Table = CType(Me.Table,CUENTAS2DataTable)
        End Sub

    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CobrosADepositarRow
        Inherits Global.System.Data.DataRow
        
        Private tableCobrosADepositar As CobrosADepositarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCobrosADepositar = CType(Me.Table,CobrosADepositarDataTable)
        End Sub

    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cuentas1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TiposMovimientoRow2
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

    End Class
    
    Public Delegate Sub CobrosADepositarRowDeletingEventHandler(ByVal sender As Object, ByVal e As CobrosADepositarRowDeletingEventArgs)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class CobrosADepositarRowDeletingEventArgs
        Inherits Global.System.EventArgs
        
        Private eventRow As CobrosADepositarRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As CobrosADepositarRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As CobrosADepositarRow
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
