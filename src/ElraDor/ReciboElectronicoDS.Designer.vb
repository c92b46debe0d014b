Imports Singletons

Namespace ElraDor
Partial Public Class ReciboElectronicoDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocumentosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DocumentosRow2)
        
        Private columnIDDocumento As Global.System.Data.DataColumn
        
        Private columnIDProveedor As Global.System.Data.DataColumn
        
        Private columnIDCliente As Global.System.Data.DataColumn
        
        Private columnNumSuc As Global.System.Data.DataColumn
        
        Private columnTipoMovimiento As Global.System.Data.DataColumn
        
        Private columnArea As Global.System.Data.DataColumn
        
        Private columnAlmacen As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnConcepto As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnCategoria1 As Global.System.Data.DataColumn
        
        Private columnCategoria2 As Global.System.Data.DataColumn
        
        Private columnNValor1 As Global.System.Data.DataColumn
        
        Private columnNValor2 As Global.System.Data.DataColumn
        
        Private columnFecha1 As Global.System.Data.DataColumn
        
        Private columnFecha2 As Global.System.Data.DataColumn
        
        Private columnFechaVencimiento As Global.System.Data.DataColumn
        
        Private columnIDObra As Global.System.Data.DataColumn
        
        Private columnIDCatalogo1 As Global.System.Data.DataColumn
        
        Private columnIDCatalogo2 As Global.System.Data.DataColumn
        
        Private columnConcepto2 As Global.System.Data.DataColumn
        
        Private columnIDPersonalizado As Global.System.Data.DataColumn
        
        Private columnEncadenamiento2 As Global.System.Data.DataColumn
        
        Private columnCampo1 As Global.System.Data.DataColumn
        
        Private columnCampo2 As Global.System.Data.DataColumn
        
        Private columnIDMantenimiento As Global.System.Data.DataColumn
        
        Private columnImporteAdicional1 As Global.System.Data.DataColumn
        
        Private columnImporteAdicional2 As Global.System.Data.DataColumn
        
        Private columnFechaAprobado1 As Global.System.Data.DataColumn
        
        Private columnFechaAprobado2 As Global.System.Data.DataColumn
        
        Private columnNoContabilizado As Global.System.Data.DataColumn
        
        Private columnUserAprobado1 As Global.System.Data.DataColumn
        
        Private columnUserAprobado2 As Global.System.Data.DataColumn
        
        Private columnCreatedBy As Global.System.Data.DataColumn
        
        Private columnCreatedTime As Global.System.Data.DataColumn
        
        Private columnImpresiones As Global.System.Data.DataColumn
        
        Private columnFechaFirma1 As Global.System.Data.DataColumn
        
        Private columnImpresiones2 As Global.System.Data.DataColumn
        
        Private columnFechaFirma2 As Global.System.Data.DataColumn
        
        Private columnU_ID As Global.System.Data.DataColumn
        
        Private columnSello As Global.System.Data.DataColumn
        
        Private columnCadena As Global.System.Data.DataColumn
        
        Private columnAñoAprobacion As Global.System.Data.DataColumn
        
        Private columnNumeroAprobacion As Global.System.Data.DataColumn
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnFolio As Global.System.Data.DataColumn
        
        Private columnMetodoPago As Global.System.Data.DataColumn
        
        Private columnFormaPago As Global.System.Data.DataColumn
        
        Private columnCertificado As Global.System.Data.DataColumn
        
        Private columnSelloSAT As Global.System.Data.DataColumn
        
        Private columnUUIDSAT As Global.System.Data.DataColumn
        
        Private columnFechaTimbrado As Global.System.Data.DataColumn
        
        Private columnCertificadoSAT As Global.System.Data.DataColumn
        
        Private columnFechaAprobado3 As Global.System.Data.DataColumn
        
        Private columnUserAprobado3 As Global.System.Data.DataColumn
        
        Private columnFechaAprobado As Global.System.Data.DataColumn
        
        Private columnUserAprobado As Global.System.Data.DataColumn
        
        Private columnFechaAprobado4 As Global.System.Data.DataColumn
        
        Private columnUserAprobado4 As Global.System.Data.DataColumn
        
        Private columnFechaAprobado5 As Global.System.Data.DataColumn
        
        Private columnUserAprobado5 As Global.System.Data.DataColumn
        
        Private columnFechaAprobado6 As Global.System.Data.DataColumn
        
        Private columnUserAprobado6 As Global.System.Data.DataColumn
        
        Private columnFechaAprobado7 As Global.System.Data.DataColumn
        
        Private columnUserAprobado7 As Global.System.Data.DataColumn
        
        Private columnIDCheque As Global.System.Data.DataColumn
        
        Private columnAdeudado As Global.System.Data.DataColumn
        
        Private columnPagado As Global.System.Data.DataColumn
        
        Private columnSaldo As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowDeleting As DocumentosRowChangeEvent3Handler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shadows Event RowDeleted As DocumentosRowChangeEvent3Handler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub AddRow(ByVal row As DocumentosRow2)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function AddDocumentosRow( _
                    ByVal IDDocumento As Integer,  _
                    ByVal IDProveedor As Integer,  _
                    ByVal IDCliente As Integer,  _
                    ByVal NumSuc As Integer,  _
                    ByVal Serie As String,  _
                    ByVal Folio As String,  _
                    ByVal Fecha As Date,  _
                    ByVal Concepto As String,  _
                    ByVal Almacen As Integer,  _
                    ByVal TipoMovimiento As String,  _
                    ByVal Estado As String,  _
                    ByVal NValor1 As Double,  _
                    ByVal NValor2 As Double,  _
                    ByVal Fecha1 As Date,  _
                    ByVal Fecha2 As Date,  _
                    ByVal FechaVencimiento As Date,  _
                    ByVal IDObra As Integer,  _
                    ByVal IDCatalogo1 As String,  _
                    ByVal IDCatalogo2 As String,  _
                    ByVal Categoria1 As String,  _
                    ByVal Categoria2 As String,  _
                    ByVal Concepto2 As String,  _
                    ByVal IDPersonalizado As String,  _
                    ByVal Encadenamiento2 As String,  _
                    ByVal IDMantenimiento As Integer,  _
                    ByVal ImporteAdicional1 As Double,  _
                    ByVal ImporteAdicional2 As Double,  _
                    ByVal FechaAprobado1 As Date,  _
                    ByVal FechaAprobado2 As Date,  _
                    ByVal NoContabilizado As Boolean,  _
                    ByVal UserAprobado1 As String,  _
                    ByVal UserAprobado2 As String,  _
                    ByVal CreatedBy As String,  _
                    ByVal CreatedTime As Date,  _
                    ByVal Impresiones As Integer,  _
                    ByVal FechaFirma1 As Date,  _
                    ByVal Impresiones2 As Integer,  _
                    ByVal FechaFirma2 As Date,  _
                    ByVal U_ID As String,  _
                    ByVal Sello As String,  _
                    ByVal Cadena As String,  _
                    ByVal AñoAprobacion As Integer,  _
                    ByVal Campo1 As String,  _
                    ByVal Campo2 As String,  _
                    ByVal Area As Integer,  _
                    ByVal NumeroAprobacion As String,  _
                    ByVal MetodoPago As String,  _
                    ByVal FormaPago As String,  _
                    ByVal Certificado As String,  _
                    ByVal SelloSAT As String,  _
                    ByVal FechaTimbrado As Date,  _
                    ByVal UUIDSAT As String,  _
                    ByVal FechaAprobado3 As Date,  _
                    ByVal UserAprobado3 As String,  _
                    ByVal FechaAprobado As Date,  _
                    ByVal UserAprobado As String,  _
                    ByVal FechaAprobado4 As Date,  _
                    ByVal UserAprobado4 As String,  _
                    ByVal FechaAprobado5 As Date,  _
                    ByVal UserAprobado5 As String,  _
                    ByVal FechaAprobado6 As Date,  _
                    ByVal UserAprobado6 As String,  _
                    ByVal FechaAprobado7 As Date,  _
                    ByVal UserAprobado7 As String,  _
                    ByVal parentChequeRow As ChequeRow,  _
                    ByVal Adeudado As Double,  _
                    ByVal Pagado As Double,  _
                    ByVal Saldo As Double) As DocumentosRow2
            Dim rowDocumentosRow As DocumentosRow2 = CType(Me.NewRow,DocumentosRow2)
            Dim columnValuesArray(PrimaryResource.GetConstant(1897260) - 1) As Object
            columnValuesArray(PrimaryResource.GetConstant(1897264)) = IDDocumento
            columnValuesArray(PrimaryResource.GetConstant(1897268)) = IDProveedor
            columnValuesArray(PrimaryResource.GetConstant(1897272)) = IDCliente
            columnValuesArray(PrimaryResource.GetConstant(1897276)) = NumSuc
            columnValuesArray(PrimaryResource.GetConstant(1897280)) = Serie
            columnValuesArray(PrimaryResource.GetConstant(1897284)) = Folio
            columnValuesArray(PrimaryResource.GetConstant(1897288)) = Fecha
            columnValuesArray(PrimaryResource.GetConstant(1897292)) = Concepto
            columnValuesArray(PrimaryResource.GetConstant(1897296)) = Almacen
            columnValuesArray(PrimaryResource.GetConstant(1897300)) = TipoMovimiento
            columnValuesArray(PrimaryResource.GetConstant(1897304)) = Estado
            columnValuesArray(PrimaryResource.GetConstant(1897308)) = NValor1
            columnValuesArray(PrimaryResource.GetConstant(1897312)) = NValor2
            columnValuesArray(PrimaryResource.GetConstant(1897316)) = Fecha1
            columnValuesArray(PrimaryResource.GetConstant(1897320)) = Fecha2
            columnValuesArray(PrimaryResource.GetConstant(1897324)) = FechaVencimiento
            columnValuesArray(PrimaryResource.GetConstant(1897328)) = IDObra
            columnValuesArray(PrimaryResource.GetConstant(1897332)) = IDCatalogo1
            columnValuesArray(PrimaryResource.GetConstant(1897336)) = IDCatalogo2
            columnValuesArray(PrimaryResource.GetConstant(1897340)) = Categoria1
            columnValuesArray(PrimaryResource.GetConstant(1897344)) = Categoria2
            columnValuesArray(PrimaryResource.GetConstant(1897348)) = Concepto2
            columnValuesArray(PrimaryResource.GetConstant(1897352)) = IDPersonalizado
            columnValuesArray(PrimaryResource.GetConstant(1897356)) = Encadenamiento2
            columnValuesArray(PrimaryResource.GetConstant(1897360)) = IDMantenimiento
            columnValuesArray(PrimaryResource.GetConstant(1897364)) = ImporteAdicional1
            columnValuesArray(PrimaryResource.GetConstant(1897368)) = ImporteAdicional2
            columnValuesArray(PrimaryResource.GetConstant(1897372)) = FechaAprobado1
            columnValuesArray(PrimaryResource.GetConstant(1897376)) = FechaAprobado2
            columnValuesArray(PrimaryResource.GetConstant(1897380)) = NoContabilizado
            columnValuesArray(PrimaryResource.GetConstant(1897384)) = UserAprobado1
            columnValuesArray(PrimaryResource.GetConstant(1897388)) = UserAprobado2
            columnValuesArray(PrimaryResource.GetConstant(1897392)) = CreatedBy
            columnValuesArray(PrimaryResource.GetConstant(1897396)) = CreatedTime
            columnValuesArray(PrimaryResource.GetConstant(1897400)) = Impresiones
            columnValuesArray(PrimaryResource.GetConstant(1897404)) = FechaFirma1
            columnValuesArray(PrimaryResource.GetConstant(1897408)) = Impresiones2
            columnValuesArray(PrimaryResource.GetConstant(1897412)) = FechaFirma2
            columnValuesArray(PrimaryResource.GetConstant(1897416)) = U_ID
            columnValuesArray(PrimaryResource.GetConstant(1897420)) = Sello
            columnValuesArray(PrimaryResource.GetConstant(1897424)) = Cadena
            columnValuesArray(PrimaryResource.GetConstant(1897428)) = AñoAprobacion
            columnValuesArray(PrimaryResource.GetConstant(1897432)) = Campo1
            columnValuesArray(PrimaryResource.GetConstant(1897436)) = Campo2
            columnValuesArray(PrimaryResource.GetConstant(1897440)) = Area
            columnValuesArray(PrimaryResource.GetConstant(1897444)) = NumeroAprobacion
            columnValuesArray(PrimaryResource.GetConstant(1897448)) = MetodoPago
            columnValuesArray(PrimaryResource.GetConstant(1897452)) = FormaPago
            columnValuesArray(PrimaryResource.GetConstant(1897456)) = Certificado
            columnValuesArray(PrimaryResource.GetConstant(1897460)) = SelloSAT
            columnValuesArray(PrimaryResource.GetConstant(1897464)) = FechaTimbrado
            columnValuesArray(PrimaryResource.GetConstant(1897468)) = UUIDSAT
            columnValuesArray(PrimaryResource.GetConstant(1897472)) = FechaAprobado3
            columnValuesArray(PrimaryResource.GetConstant(1897476)) = UserAprobado3
            columnValuesArray(PrimaryResource.GetConstant(1897480)) = FechaAprobado
            columnValuesArray(PrimaryResource.GetConstant(1897484)) = UserAprobado
            columnValuesArray(PrimaryResource.GetConstant(1897488)) = FechaAprobado4
            columnValuesArray(PrimaryResource.GetConstant(1897492)) = UserAprobado4
            columnValuesArray(PrimaryResource.GetConstant(1897496)) = FechaAprobado5
            columnValuesArray(PrimaryResource.GetConstant(1897500)) = UserAprobado5
            columnValuesArray(PrimaryResource.GetConstant(1897504)) = FechaAprobado6
            columnValuesArray(PrimaryResource.GetConstant(1897508)) = UserAprobado6
            columnValuesArray(PrimaryResource.GetConstant(1897512)) = FechaAprobado7
            columnValuesArray(PrimaryResource.GetConstant(1897516)) = UserAprobado7
            columnValuesArray(PrimaryResource.GetConstant(1897520)) = Adeudado
            columnValuesArray(PrimaryResource.GetConstant(1897524)) = Pagado
            columnValuesArray(PrimaryResource.GetConstant(1897528)) = Saldo
            If (Not (parentChequeRow) Is Nothing) Then
                columnValuesArray(PrimaryResource.GetConstant(1897532)) = parentChequeRow(PrimaryResource.GetConstant(1897536))
            End If
            rowDocumentosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocumentosRow)
            Return rowDocumentosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function AddDocumentosRow( _
                    ByVal IDDocumento As Integer,  _
                    ByVal IDProveedor As Integer,  _
                    ByVal IDCliente As Integer,  _
                    ByVal NumSuc As Integer,  _
                    ByVal Serie As String,  _
                    ByVal Folio As String,  _
                    ByVal Fecha As Date,  _
                    ByVal Concepto As String,  _
                    ByVal Almacen As Integer,  _
                    ByVal TipoMovimiento As String,  _
                    ByVal Estado As String,  _
                    ByVal NValor1 As Double,  _
                    ByVal NValor2 As Double,  _
                    ByVal Fecha1 As Date,  _
                    ByVal Fecha2 As Date,  _
                    ByVal FechaVencimiento As Date,  _
                    ByVal IDObra As Integer,  _
                    ByVal IDCatalogo1 As String,  _
                    ByVal IDCatalogo2 As String,  _
                    ByVal Categoria1 As String,  _
                    ByVal Categoria2 As String,  _
                    ByVal Concepto2 As String,  _
                    ByVal IDPersonalizado As String,  _
                    ByVal Encadenamiento2 As String,  _
                    ByVal IDMantenimiento As Integer,  _
                    ByVal ImporteAdicional1 As Double,  _
                    ByVal ImporteAdicional2 As Double,  _
                    ByVal FechaAprobado1 As Date,  _
                    ByVal FechaAprobado2 As Date,  _
                    ByVal NoContabilizado As Boolean,  _
                    ByVal UserAprobado1 As String,  _
                    ByVal UserAprobado2 As String,  _
                    ByVal CreatedBy As String,  _
                    ByVal CreatedTime As Date,  _
                    ByVal Impresiones As Integer,  _
                    ByVal FechaFirma1 As Date,  _
                    ByVal Impresiones2 As Integer,  _
                    ByVal FechaFirma2 As Date,  _
                    ByVal U_ID As String,  _
                    ByVal Sello As String,  _
                    ByVal Cadena As String,  _
                    ByVal AñoAprobacion As Integer,  _
                    ByVal Campo1 As String,  _
                    ByVal Campo2 As String,  _
                    ByVal Area As Integer,  _
                    ByVal NumeroAprobacion As String,  _
                    ByVal MetodoPago As String,  _
                    ByVal FormaPago As String,  _
                    ByVal Certificado As String,  _
                    ByVal SelloSAT As String,  _
                    ByVal FechaTimbrado As Date,  _
                    ByVal UUIDSAT As String,  _
                    ByVal FechaAprobado3 As Date,  _
                    ByVal UserAprobado3 As String,  _
                    ByVal FechaAprobado As Date,  _
                    ByVal UserAprobado As String,  _
                    ByVal FechaAprobado4 As Date,  _
                    ByVal UserAprobado4 As String,  _
                    ByVal FechaAprobado5 As Date,  _
                    ByVal UserAprobado5 As String,  _
                    ByVal FechaAprobado6 As Date,  _
                    ByVal UserAprobado6 As String,  _
                    ByVal FechaAprobado7 As Date,  _
                    ByVal UserAprobado7 As String,  _
                    ByVal parentChequeRow As ChequeRow,  _
                    ByVal Adeudado As Double,  _
                    ByVal Pagado As Double) As DocumentosRow2
            Dim rowDocumentosRow As DocumentosRow2 = CType(Me.NewRow,DocumentosRow2)
            Dim columnValuesArray(PrimaryResource.GetConstant(1897540) - 1) As Object
            columnValuesArray(PrimaryResource.GetConstant(1897544)) = IDDocumento
            columnValuesArray(PrimaryResource.GetConstant(1897548)) = IDProveedor
            columnValuesArray(PrimaryResource.GetConstant(1897552)) = IDCliente
            columnValuesArray(PrimaryResource.GetConstant(1897556)) = NumSuc
            columnValuesArray(PrimaryResource.GetConstant(1897560)) = Serie
            columnValuesArray(PrimaryResource.GetConstant(1897564)) = Folio
            columnValuesArray(PrimaryResource.GetConstant(1897568)) = Fecha
            columnValuesArray(PrimaryResource.GetConstant(1897572)) = Concepto
            columnValuesArray(PrimaryResource.GetConstant(1897576)) = Almacen
            columnValuesArray(PrimaryResource.GetConstant(1897580)) = TipoMovimiento
            columnValuesArray(PrimaryResource.GetConstant(1897584)) = Estado
            columnValuesArray(PrimaryResource.GetConstant(1897588)) = NValor1
            columnValuesArray(PrimaryResource.GetConstant(1897592)) = NValor2
            columnValuesArray(PrimaryResource.GetConstant(1897596)) = Fecha1
            columnValuesArray(PrimaryResource.GetConstant(1897600)) = Fecha2
            columnValuesArray(PrimaryResource.GetConstant(1897604)) = FechaVencimiento
            columnValuesArray(PrimaryResource.GetConstant(1897608)) = IDObra
            columnValuesArray(PrimaryResource.GetConstant(1897612)) = IDCatalogo1
            columnValuesArray(PrimaryResource.GetConstant(1897616)) = IDCatalogo2
            columnValuesArray(PrimaryResource.GetConstant(1897620)) = Categoria1
            columnValuesArray(PrimaryResource.GetConstant(1897624)) = Categoria2
            columnValuesArray(PrimaryResource.GetConstant(1897628)) = Concepto2
            columnValuesArray(PrimaryResource.GetConstant(1897632)) = IDPersonalizado
            columnValuesArray(PrimaryResource.GetConstant(1897636)) = Encadenamiento2
            columnValuesArray(PrimaryResource.GetConstant(1897640)) = IDMantenimiento
            columnValuesArray(PrimaryResource.GetConstant(1897644)) = ImporteAdicional1
            columnValuesArray(PrimaryResource.GetConstant(1897648)) = ImporteAdicional2
            columnValuesArray(PrimaryResource.GetConstant(1897652)) = FechaAprobado1
            columnValuesArray(PrimaryResource.GetConstant(1897656)) = FechaAprobado2
            columnValuesArray(PrimaryResource.GetConstant(1897660)) = NoContabilizado
            columnValuesArray(PrimaryResource.GetConstant(1897664)) = UserAprobado1
            columnValuesArray(PrimaryResource.GetConstant(1897668)) = UserAprobado2
            columnValuesArray(PrimaryResource.GetConstant(1897672)) = CreatedBy
            columnValuesArray(PrimaryResource.GetConstant(1897676)) = CreatedTime
            columnValuesArray(PrimaryResource.GetConstant(1897680)) = Impresiones
            columnValuesArray(PrimaryResource.GetConstant(1897684)) = FechaFirma1
            columnValuesArray(PrimaryResource.GetConstant(1897688)) = Impresiones2
            columnValuesArray(PrimaryResource.GetConstant(1897692)) = FechaFirma2
            columnValuesArray(PrimaryResource.GetConstant(1897696)) = U_ID
            columnValuesArray(PrimaryResource.GetConstant(1897700)) = Sello
            columnValuesArray(PrimaryResource.GetConstant(1897704)) = Cadena
            columnValuesArray(PrimaryResource.GetConstant(1897708)) = AñoAprobacion
            columnValuesArray(PrimaryResource.GetConstant(1897712)) = Campo1
            columnValuesArray(PrimaryResource.GetConstant(1897716)) = Campo2
            columnValuesArray(PrimaryResource.GetConstant(1897720)) = Area
            columnValuesArray(PrimaryResource.GetConstant(1897724)) = NumeroAprobacion
            columnValuesArray(PrimaryResource.GetConstant(1897728)) = MetodoPago
            columnValuesArray(PrimaryResource.GetConstant(1897732)) = FormaPago
            columnValuesArray(PrimaryResource.GetConstant(1897736)) = Certificado
            columnValuesArray(PrimaryResource.GetConstant(1897740)) = SelloSAT
            columnValuesArray(PrimaryResource.GetConstant(1897744)) = FechaTimbrado
            columnValuesArray(PrimaryResource.GetConstant(1897748)) = UUIDSAT
            columnValuesArray(PrimaryResource.GetConstant(1897752)) = FechaAprobado3
            columnValuesArray(PrimaryResource.GetConstant(1897756)) = UserAprobado3
            columnValuesArray(PrimaryResource.GetConstant(1897760)) = FechaAprobado
            columnValuesArray(PrimaryResource.GetConstant(1897764)) = UserAprobado
            columnValuesArray(PrimaryResource.GetConstant(1897768)) = FechaAprobado4
            columnValuesArray(PrimaryResource.GetConstant(1897772)) = UserAprobado4
            columnValuesArray(PrimaryResource.GetConstant(1897776)) = FechaAprobado5
            columnValuesArray(PrimaryResource.GetConstant(1897780)) = UserAprobado5
            columnValuesArray(PrimaryResource.GetConstant(1897784)) = FechaAprobado6
            columnValuesArray(PrimaryResource.GetConstant(1897788)) = UserAprobado6
            columnValuesArray(PrimaryResource.GetConstant(1897792)) = FechaAprobado7
            columnValuesArray(PrimaryResource.GetConstant(1897796)) = UserAprobado7
            columnValuesArray(PrimaryResource.GetConstant(1897800)) = Adeudado
            columnValuesArray(PrimaryResource.GetConstant(1897804)) = Pagado
            If (Not (parentChequeRow) Is Nothing) Then
                columnValuesArray(PrimaryResource.GetConstant(1897808)) = parentChequeRow(PrimaryResource.GetConstant(1897812))
            End If
            rowDocumentosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocumentosRow)
            Return rowDocumentosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByIDDocumento(ByVal IDDocumento As Integer) As DocumentosRow2
            Dim keyValues(PrimaryResource.GetConstant(1897816) - 1) As Object
            keyValues(PrimaryResource.GetConstant(1897820)) = IDDocumento
            Return CType(Me.Rows.Find(keyValues),DocumentosRow2)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocumentosDataTable = CType(MyBase.Clone,DocumentosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocumentosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDDocumento = MyBase.Columns(SecondaryResource.GetString2(71343))
            Me.columnIDProveedor = MyBase.Columns(SecondaryResource.GetString2(287150))
            Me.columnIDCliente = MyBase.Columns(SecondaryResource.GetString2(70543))
            Me.columnNumSuc = MyBase.Columns(SecondaryResource.GetString2(81014))
            Me.columnTipoMovimiento = MyBase.Columns(SecondaryResource.GetString2(70811))
            Me.columnArea = MyBase.Columns(SecondaryResource.GetString2(248209))
            Me.columnAlmacen = MyBase.Columns(SecondaryResource.GetString2(77410))
            Me.columnFecha = MyBase.Columns(SecondaryResource.GetString2(78385))
            Me.columnConcepto = MyBase.Columns(SecondaryResource.GetString2(18211))
            Me.columnEstado = MyBase.Columns(SecondaryResource.GetString2(8821))
            Me.columnCategoria1 = MyBase.Columns(SecondaryResource.GetString2(49696))
            Me.columnCategoria2 = MyBase.Columns(SecondaryResource.GetString2(49744))
            Me.columnNValor1 = MyBase.Columns(SecondaryResource.GetString2(62654))
            Me.columnNValor2 = MyBase.Columns(SecondaryResource.GetString2(62755))
            Me.columnFecha1 = MyBase.Columns(SecondaryResource.GetString2(62526))
            Me.columnFecha2 = MyBase.Columns(SecondaryResource.GetString2(62558))
            Me.columnFechaVencimiento = MyBase.Columns(SecondaryResource.GetString2(249012))
            Me.columnIDObra = MyBase.Columns(SecondaryResource.GetString2(248059))
            Me.columnIDCatalogo1 = MyBase.Columns(SecondaryResource.GetString2(206471))
            Me.columnIDCatalogo2 = MyBase.Columns(SecondaryResource.GetString2(834244))
            Me.columnConcepto2 = MyBase.Columns(SecondaryResource.GetString2(834267))
            Me.columnIDPersonalizado = MyBase.Columns(SecondaryResource.GetString2(248921))
            Me.columnEncadenamiento2 = MyBase.Columns(SecondaryResource.GetString2(834286))
            Me.columnCampo1 = MyBase.Columns(SecondaryResource.GetString2(180376))
            Me.columnCampo2 = MyBase.Columns(SecondaryResource.GetString2(78484))
            Me.columnIDMantenimiento = MyBase.Columns(SecondaryResource.GetString2(834317))
            Me.columnImporteAdicional1 = MyBase.Columns(SecondaryResource.GetString2(834348))
            Me.columnImporteAdicional2 = MyBase.Columns(SecondaryResource.GetString2(834383))
            Me.columnFechaAprobado1 = MyBase.Columns(SecondaryResource.GetString2(250008))
            Me.columnFechaAprobado2 = MyBase.Columns(SecondaryResource.GetString2(261152))
            Me.columnNoContabilizado = MyBase.Columns(SecondaryResource.GetString2(234092))
            Me.columnUserAprobado1 = MyBase.Columns(SecondaryResource.GetString2(250072))
            Me.columnUserAprobado2 = MyBase.Columns(SecondaryResource.GetString2(249316))
            Me.columnCreatedBy = MyBase.Columns(SecondaryResource.GetString2(8779))
            Me.columnCreatedTime = MyBase.Columns(SecondaryResource.GetString2(8798))
            Me.columnImpresiones = MyBase.Columns(SecondaryResource.GetString2(834418))
            Me.columnFechaFirma1 = MyBase.Columns(SecondaryResource.GetString2(834441))
            Me.columnImpresiones2 = MyBase.Columns(SecondaryResource.GetString2(834464))
            Me.columnFechaFirma2 = MyBase.Columns(SecondaryResource.GetString2(834489))
            Me.columnU_ID = MyBase.Columns(SecondaryResource.GetString2(234205))
            Me.columnSello = MyBase.Columns(SecondaryResource.GetString2(512197))
            Me.columnCadena = MyBase.Columns(SecondaryResource.GetString2(512184))
            Me.columnAñoAprobacion = MyBase.Columns(SecondaryResource.GetString2(834512))
            Me.columnNumeroAprobacion = MyBase.Columns(SecondaryResource.GetString2(834539))
            Me.columnSerie = MyBase.Columns(SecondaryResource.GetString2(270951))
            Me.columnFolio = MyBase.Columns(SecondaryResource.GetString2(248910))
            Me.columnMetodoPago = MyBase.Columns(SecondaryResource.GetString2(233993))
            Me.columnFormaPago = MyBase.Columns(SecondaryResource.GetString2(700044))
            Me.columnCertificado = MyBase.Columns(SecondaryResource.GetString2(834572))
            Me.columnSelloSAT = MyBase.Columns(SecondaryResource.GetString2(834595))
            Me.columnUUIDSAT = MyBase.Columns(SecondaryResource.GetString2(700088))
            Me.columnFechaTimbrado = MyBase.Columns(SecondaryResource.GetString2(386088))
            Me.columnCertificadoSAT = MyBase.Columns(SecondaryResource.GetString2(834612))
            Me.columnFechaAprobado3 = MyBase.Columns(SecondaryResource.GetString2(834641))
            Me.columnUserAprobado3 = MyBase.Columns(SecondaryResource.GetString2(834670))
            Me.columnFechaAprobado = MyBase.Columns(SecondaryResource.GetString2(597548))
            Me.columnUserAprobado = MyBase.Columns(SecondaryResource.GetString2(834697))
            Me.columnFechaAprobado4 = MyBase.Columns(SecondaryResource.GetString2(834722))
            Me.columnUserAprobado4 = MyBase.Columns(SecondaryResource.GetString2(834751))
            Me.columnFechaAprobado5 = MyBase.Columns(SecondaryResource.GetString2(834778))
            Me.columnUserAprobado5 = MyBase.Columns(SecondaryResource.GetString2(834807))
            Me.columnFechaAprobado6 = MyBase.Columns(SecondaryResource.GetString2(834834))
            Me.columnUserAprobado6 = MyBase.Columns(SecondaryResource.GetString2(834863))
            Me.columnFechaAprobado7 = MyBase.Columns(SecondaryResource.GetString2(834890))
            Me.columnUserAprobado7 = MyBase.Columns(SecondaryResource.GetString2(834919))
            Me.columnIDCheque = MyBase.Columns(SecondaryResource.GetString2(28696))
            Me.columnAdeudado = MyBase.Columns(SecondaryResource.GetString2(1511914))
            Me.columnPagado = MyBase.Columns(SecondaryResource.GetString2(249704))
            Me.columnSaldo = MyBase.Columns(SecondaryResource.GetString2(66462))
        End Sub
        
    End Class
    
End Class
End Namespace
