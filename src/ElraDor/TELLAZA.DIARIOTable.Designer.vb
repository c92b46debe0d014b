Namespace ElraDor
Partial Friend NotInheritable Class TELLAZA
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class DIARIODataTable
        Inherits Global.System.Data.TypedTableBase(Of DIARIORow)
        
        Private columnIDDiario As Global.System.Data.DataColumn
        
        Private columnIDCheque As Global.System.Data.DataColumn
        
        Private columnSubcuenta As Global.System.Data.DataColumn
        
        Private columnDebe As Global.System.Data.DataColumn
        
        Private columnHaber As Global.System.Data.DataColumn
        
        Private columnConceptoAdic As Global.System.Data.DataColumn
        
        Private columnClassIETU As Global.System.Data.DataColumn
        
        Private columnClassISR As Global.System.Data.DataColumn
        
        Private columnClassDepartamento As Global.System.Data.DataColumn
        
        Private columnClassArea As Global.System.Data.DataColumn
        
        Private columnClassObra As Global.System.Data.DataColumn
        
        Private columnReferencia As Global.System.Data.DataColumn
        
        Private columnEjer As Global.System.Data.DataColumn
        
        Private columnConceptoAdic1 As Global.System.Data.DataColumn
        
        Private columnCantidad1 As Global.System.Data.DataColumn
        
        Private columnCantidad2 As Global.System.Data.DataColumn
        
        Private columnMoneda As Global.System.Data.DataColumn
        
        Private columnTipoCambio As Global.System.Data.DataColumn
        
        Private columnOrdenacion As Global.System.Data.DataColumn
        
        Private columnReferencia2 As Global.System.Data.DataColumn
        
        Private columnReferencia3 As Global.System.Data.DataColumn
        
        Private columnTipoMovimiento As Global.System.Data.DataColumn
        
        Private columnU_ID As Global.System.Data.DataColumn
        
        Private columnSQLQuery As Global.System.Data.DataColumn
        
        Private columnAuditor_Seleccionado As Global.System.Data.DataColumn
        
        Private columnAuditor_Estado As Global.System.Data.DataColumn
        
        Private columnAuditor_Nombre As Global.System.Data.DataColumn
        
        Private columnAuditor_Fecha As Global.System.Data.DataColumn
        
        Private columnAuditor_Observaciones As Global.System.Data.DataColumn
        
        Private columnOrdenaDebes As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SQLQueryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSQLQuery
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Auditor_SeleccionadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuditor_Seleccionado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Auditor_EstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuditor_Estado
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Auditor_NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuditor_Nombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Auditor_FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuditor_Fecha
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Auditor_ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuditor_Observaciones
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrdenaDebesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrdenaDebes
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DIARIORow
            Get
                Return CType(Me.Rows(index),DIARIORow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DiarioRowChanging As DIARIORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DiarioRowChanged As DIARIORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DiarioRowDeleting As DIARIORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DiarioRowDeleted As DIARIORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRow(ByVal row As DIARIORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddRow(ByVal parentChequeRow As ChequeRow,  _
                    ByVal Subcuenta As String,  _
                    ByVal Debe As Double,  _
                    ByVal Haber As Double,  _
                    ByVal ConceptoAdic As String,  _
                    ByVal ClassIETU As String,  _
                    ByVal ClassISR As String,  _
                    ByVal ClassDepartamento As String,  _
                    ByVal ClassArea As String,  _
                    ByVal ClassObra As String,  _
                    ByVal Referencia As String,  _
                    ByVal Ejer As Integer,  _
                    ByVal ConceptoAdic1 As String,  _
                    ByVal Cantidad1 As Double,  _
                    ByVal Cantidad2 As Double,  _
                    ByVal Moneda As String,  _
                    ByVal TipoCambio As Double,  _
                    ByVal Ordenacion As Integer,  _
                    ByVal Referencia2 As String,  _
                    ByVal Referencia3 As String,  _
                    ByVal TipoMovimiento As Integer,  _
                    ByVal U_ID As String,  _
                    ByVal SQLQuery As String,  _
                    ByVal Auditor_Seleccionado As Boolean,  _
                    ByVal Auditor_Estado As Integer,  _
                    ByVal Auditor_Nombre As String,  _
                    ByVal Auditor_Fecha As Date,  _
                    ByVal Auditor_Observaciones As String,  _
                    ByVal OrdenaDebes As Integer) As DIARIORow
            Dim rowDIARIORow As DIARIORow = CType(Me.NewRow,DIARIORow)
            Dim columnValuesArray() As Object = New Object() {Nothing,Nothing,Subcuenta,Debe,Haber,ConceptoAdic,ClassIETU,ClassISR,ClassDepartamento,ClassArea,ClassObra,Referencia,Ejer,ConceptoAdic1,Cantidad1,Cantidad2,Moneda,TipoCambio,Ordenacion,Referencia2,Referencia3,TipoMovimiento,U_ID,SQLQuery,Auditor_Seleccionado,Auditor_Estado,Auditor_Nombre,Auditor_Fecha,Auditor_Observaciones,OrdenaDebes}
            If (Not (parentChequeRow) Is Nothing) Then
                columnValuesArray(1) = parentChequeRow(0)
            End If
            rowDIARIORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDIARIORow)
            Return rowDIARIORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddRow(ByVal parentChequeRow As ChequeRow,  _
                    ByVal Subcuenta As String,  _
                    ByVal Debe As Double,  _
                    ByVal Haber As Double,  _
                    ByVal ConceptoAdic As String,  _
                    ByVal ClassIETU As String,  _
                    ByVal ClassISR As String,  _
                    ByVal ClassDepartamento As String,  _
                    ByVal ClassArea As String,  _
                    ByVal ClassObra As String,  _
                    ByVal Referencia As String,  _
                    ByVal Ejer As Integer,  _
                    ByVal ConceptoAdic1 As String,  _
                    ByVal Cantidad1 As Double,  _
                    ByVal Cantidad2 As Double,  _
                    ByVal Moneda As String,  _
                    ByVal TipoCambio As Double,  _
                    ByVal Ordenacion As Integer,  _
                    ByVal Referencia2 As String,  _
                    ByVal Referencia3 As String,  _
                    ByVal TipoMovimiento As Integer,  _
                    ByVal U_ID As String,  _
                    ByVal SQLQuery As String,  _
                    ByVal Auditor_Seleccionado As Boolean,  _
                    ByVal Auditor_Estado As Integer,  _
                    ByVal Auditor_Nombre As String,  _
                    ByVal Auditor_Fecha As Date,  _
                    ByVal Auditor_Observaciones As String) As DIARIORow
            Dim rowDIARIORow As DIARIORow = CType(Me.NewRow,DIARIORow)
            Dim columnValuesArray() As Object = New Object() {Nothing,Nothing,Subcuenta,Debe,Haber,ConceptoAdic,ClassIETU,ClassISR,ClassDepartamento,ClassArea,ClassObra,Referencia,Ejer,ConceptoAdic1,Cantidad1,Cantidad2,Moneda,TipoCambio,Ordenacion,Referencia2,Referencia3,TipoMovimiento,U_ID,SQLQuery,Auditor_Seleccionado,Auditor_Estado,Auditor_Nombre,Auditor_Fecha,Auditor_Observaciones}
            If (Not (parentChequeRow) Is Nothing) Then
                columnValuesArray(1) = parentChequeRow(0)
            End If
            rowDIARIORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDIARIORow)
            Return rowDIARIORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByIDDiario(ByVal IDDiario As Integer) As DIARIORow
            Return CType(Me.Rows.Find(New Object() {IDDiario}),DIARIORow)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DIARIODataTable = CType(MyBase.Clone,DIARIODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DIARIODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDDiario = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(63897))
            Me.columnIDCheque = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(28696))
            Me.columnSubcuenta = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(49224))
            Me.columnDebe = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(67328))
            Me.columnHaber = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(67363))
            Me.columnConceptoAdic = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(67272))
            Me.columnClassIETU = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(68515))
            Me.columnClassISR = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1543390))
            Me.columnClassDepartamento = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1543407))
            Me.columnClassArea = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1543442))
            Me.columnClassObra = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1543461))
            Me.columnReferencia = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(71070))
            Me.columnEjer = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(66384))
            Me.columnConceptoAdic1 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1543480))
            Me.columnCantidad1 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1543507))
            Me.columnCantidad2 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(79458))
            Me.columnMoneda = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(69388))
            Me.columnTipoCambio = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(69340))
            Me.columnOrdenacion = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(206406))
            Me.columnReferencia2 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1543526))
            Me.columnReferencia3 = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1543549))
            Me.columnTipoMovimiento = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(70811))
            Me.columnU_ID = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(234205))
            Me.columnSQLQuery = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(246954))
            Me.columnAuditor_Seleccionado = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1543572))
            Me.columnAuditor_Estado = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1543613))
            Me.columnAuditor_Nombre = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1543642))
            Me.columnAuditor_Fecha = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1543671))
            Me.columnAuditor_Observaciones = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(1543698))
            Me.columnOrdenaDebes = MyBase.Columns(Global.Singletons.SecondaryResource.GetString2(3935467))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDDiario = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(63897), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDDiario)
            Me.columnIDCheque = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(28696), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDCheque)
            Me.columnSubcuenta = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(49224), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubcuenta)
            Me.columnDebe = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(67328), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebe)
            Me.columnHaber = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(67363), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaber)
            Me.columnConceptoAdic = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(67272), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConceptoAdic)
            Me.columnClassIETU = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(68515), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassIETU)
            Me.columnClassISR = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(1543390), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassISR)
            Me.columnClassDepartamento = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(1543407), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassDepartamento)
            Me.columnClassArea = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(1543442), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassArea)
            Me.columnClassObra = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(1543461), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassObra)
            Me.columnReferencia = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(71070), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia)
            Me.columnEjer = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(66384), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEjer)
            Me.columnConceptoAdic1 = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(1543480), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConceptoAdic1)
            Me.columnCantidad1 = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(1543507), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad1)
            Me.columnCantidad2 = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(79458), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad2)
            Me.columnMoneda = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(69388), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda)
            Me.columnTipoCambio = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(69340), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCambio)
            Me.columnOrdenacion = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(206406), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrdenacion)
            Me.columnReferencia2 = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(1543526), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia2)
            Me.columnReferencia3 = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(1543549), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia3)
            Me.columnTipoMovimiento = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(70811), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoMovimiento)
            Me.columnU_ID = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(234205), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_ID)
            Me.columnSQLQuery = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(246954), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSQLQuery)
            Me.columnAuditor_Seleccionado = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(1543572), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuditor_Seleccionado)
            Me.columnAuditor_Estado = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(1543613), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuditor_Estado)
            Me.columnAuditor_Nombre = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(1543642), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuditor_Nombre)
            Me.columnAuditor_Fecha = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(1543671), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuditor_Fecha)
            Me.columnAuditor_Observaciones = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(1543698), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuditor_Observaciones)
            Me.columnOrdenaDebes = New Global.System.Data.DataColumn(Global.Singletons.SecondaryResource.GetString2(3935467), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrdenaDebes)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDDiario}, true))
            Me.columnIDDiario.AutoIncrement = true
            Me.columnIDDiario.AutoIncrementSeed = Global.Singletons.PrimaryResource.GetConstant(1955908)
            Me.columnIDDiario.AutoIncrementStep = Global.Singletons.PrimaryResource.GetConstant(1955912)
            Me.columnIDDiario.AllowDBNull = false
            Me.columnIDDiario.ReadOnly = true
            Me.columnIDDiario.Unique = true
            Me.columnIDCheque.AllowDBNull = false
            Me.columnSubcuenta.AllowDBNull = false
            Me.columnSubcuenta.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1955936)
            Me.columnConceptoAdic.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1955940)
            Me.columnClassIETU.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1955944)
            Me.columnClassISR.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1955948)
            Me.columnClassDepartamento.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1955952)
            Me.columnClassArea.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1955956)
            Me.columnClassObra.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1955960)
            Me.columnReferencia.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1955964)
            Me.columnEjer.AllowDBNull = false
            Me.columnConceptoAdic1.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1955972)
            Me.columnMoneda.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1955976)
            Me.columnReferencia2.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1955980)
            Me.columnReferencia3.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1955984)
            Me.columnU_ID.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1955988)
            Me.columnSQLQuery.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1955992)
            Me.columnAuditor_Nombre.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1955996)
            Me.columnAuditor_Observaciones.MaxLength = Global.Singletons.PrimaryResource.GetConstant(1956000)
            Me.columnOrdenaDebes.ReadOnly = true
            Me.columnCodigoAnexo = New Global.System.Data.DataColumn("CodigoAnexo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoAnexo)
            Me.columnCodigoCuenta = New Global.System.Data.DataColumn("CodigoCuenta", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoCuenta)
            Me.columnTipoTercero = New Global.System.Data.DataColumn("TipoTercero", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoTercero)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDIARIORow() As DIARIORow
            Return CType(Me.NewRow,DIARIORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DIARIORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DIARIORow)
        End Function
    End Class

End Class
End Namespace
