Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Friend NotInheritable Class TELLAZA
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class CUENTAS2DataTable
        Inherits Global.System.Data.TypedTableBase(Of CUENTAS2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSubcuenta = New Global.System.Data.DataColumn("Subcuenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubcuenta)
            Me.columnEjer = New Global.System.Data.DataColumn("Ejer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEjer)
            Me.columnNombreCuenta = New Global.System.Data.DataColumn("NombreCuenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreCuenta)
            Me.columnGrupo = New Global.System.Data.DataColumn("Grupo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo)
            Me.columnSaldo_Inicial_de_Subcuenta = New Global.System.Data.DataColumn("Saldo Inicial de Subcuenta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo_Inicial_de_Subcuenta)
            Me.columnReg = New Global.System.Data.DataColumn("Reg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReg)
            Me.columnNivel = New Global.System.Data.DataColumn("Nivel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel)
            Me.columnNumSuc = New Global.System.Data.DataColumn("NumSuc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumSuc)
            Me.columnDebe1 = New Global.System.Data.DataColumn("Debe1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebe1)
            Me.columnHaber1 = New Global.System.Data.DataColumn("Haber1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaber1)
            Me.columnDebe2 = New Global.System.Data.DataColumn("Debe2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebe2)
            Me.columnHaber2 = New Global.System.Data.DataColumn("Haber2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaber2)
            Me.columnDebe3 = New Global.System.Data.DataColumn("Debe3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebe3)
            Me.columnHaber3 = New Global.System.Data.DataColumn("Haber3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaber3)
            Me.columnDebe4 = New Global.System.Data.DataColumn("Debe4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebe4)
            Me.columnHaber4 = New Global.System.Data.DataColumn("Haber4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaber4)
            Me.columnDebe5 = New Global.System.Data.DataColumn("Debe5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebe5)
            Me.columnHaber5 = New Global.System.Data.DataColumn("Haber5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaber5)
            Me.columnDebe6 = New Global.System.Data.DataColumn("Debe6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebe6)
            Me.columnHaber6 = New Global.System.Data.DataColumn("Haber6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaber6)
            Me.columnDebe7 = New Global.System.Data.DataColumn("Debe7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebe7)
            Me.columnHaber7 = New Global.System.Data.DataColumn("Haber7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaber7)
            Me.columnDebe8 = New Global.System.Data.DataColumn("Debe8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebe8)
            Me.columnHaber8 = New Global.System.Data.DataColumn("Haber8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaber8)
            Me.columnDebe9 = New Global.System.Data.DataColumn("Debe9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebe9)
            Me.columnHaber9 = New Global.System.Data.DataColumn("Haber9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaber9)
            Me.columnDebe10 = New Global.System.Data.DataColumn("Debe10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebe10)
            Me.columnHaber10 = New Global.System.Data.DataColumn("Haber10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaber10)
            Me.columnDebe11 = New Global.System.Data.DataColumn("Debe11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebe11)
            Me.columnHaber11 = New Global.System.Data.DataColumn("Haber11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaber11)
            Me.columnDebe12 = New Global.System.Data.DataColumn("Debe12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebe12)
            Me.columnHaber12 = New Global.System.Data.DataColumn("Haber12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaber12)
            Me.columnCódigo1 = New Global.System.Data.DataColumn("Código1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCódigo1)
            Me.column_USUARIO = New Global.System.Data.DataColumn("_USUARIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_USUARIO)
            Me.column_FMOD = New Global.System.Data.DataColumn("_FMOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_FMOD)
            Me.columnFechaAlta = New Global.System.Data.DataColumn("FechaAlta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaAlta)
            Me.columnPer1 = New Global.System.Data.DataColumn("Per1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPer1)
            Me.columnPer2 = New Global.System.Data.DataColumn("Per2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPer2)
            Me.columnPer3 = New Global.System.Data.DataColumn("Per3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPer3)
            Me.columnPer4 = New Global.System.Data.DataColumn("Per4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPer4)
            Me.columnPer5 = New Global.System.Data.DataColumn("Per5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPer5)
            Me.columnPer6 = New Global.System.Data.DataColumn("Per6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPer6)
            Me.columnPer7 = New Global.System.Data.DataColumn("Per7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPer7)
            Me.columnPer8 = New Global.System.Data.DataColumn("Per8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPer8)
            Me.columnPer9 = New Global.System.Data.DataColumn("Per9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPer9)
            Me.columnPer10 = New Global.System.Data.DataColumn("Per10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPer10)
            Me.columnPer11 = New Global.System.Data.DataColumn("Per11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPer11)
            Me.columnPer12 = New Global.System.Data.DataColumn("Per12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPer12)
            Me.columnExt1 = New Global.System.Data.DataColumn("Ext1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExt1)
            Me.columnExt2 = New Global.System.Data.DataColumn("Ext2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExt2)
            Me.columnExt3 = New Global.System.Data.DataColumn("Ext3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExt3)
            Me.columnExt4 = New Global.System.Data.DataColumn("Ext4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExt4)
            Me.columnExt5 = New Global.System.Data.DataColumn("Ext5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExt5)
            Me.columnExt6 = New Global.System.Data.DataColumn("Ext6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExt6)
            Me.columnExt7 = New Global.System.Data.DataColumn("Ext7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExt7)
            Me.columnExt8 = New Global.System.Data.DataColumn("Ext8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExt8)
            Me.columnExt9 = New Global.System.Data.DataColumn("Ext9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExt9)
            Me.columnExt10 = New Global.System.Data.DataColumn("Ext10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExt10)
            Me.columnExt11 = New Global.System.Data.DataColumn("Ext11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExt11)
            Me.columnExt12 = New Global.System.Data.DataColumn("Ext12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExt12)
            Me.columnAnual = New Global.System.Data.DataColumn("Anual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnual)
            Me.columnExtAnual = New Global.System.Data.DataColumn("ExtAnual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtAnual)
            Me.columnNum_Dep = New Global.System.Data.DataColumn("Num_Dep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Dep)
            Me.columnNumSuc1 = New Global.System.Data.DataColumn("NumSuc1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumSuc1)
            Me.columnCodigo2 = New Global.System.Data.DataColumn("Codigo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo2)
            Me.columnCodigo3 = New Global.System.Data.DataColumn("Codigo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo3)
            Me.columnSubcuentaNumero = New Global.System.Data.DataColumn("SubcuentaNumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubcuentaNumero)
            Me.columnSaldo1 = New Global.System.Data.DataColumn("Saldo1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo1)
            Me.columnSaldo2 = New Global.System.Data.DataColumn("Saldo2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo2)
            Me.columnSaldo3 = New Global.System.Data.DataColumn("Saldo3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo3)
            Me.columnSaldo4 = New Global.System.Data.DataColumn("Saldo4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo4)
            Me.columnSaldo5 = New Global.System.Data.DataColumn("Saldo5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo5)
            Me.columnSaldo6 = New Global.System.Data.DataColumn("Saldo6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo6)
            Me.columnSaldo7 = New Global.System.Data.DataColumn("Saldo7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo7)
            Me.columnSaldo8 = New Global.System.Data.DataColumn("Saldo8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo8)
            Me.columnSaldo9 = New Global.System.Data.DataColumn("Saldo9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo9)
            Me.columnSaldo10 = New Global.System.Data.DataColumn("Saldo10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo10)
            Me.columnSaldo11 = New Global.System.Data.DataColumn("Saldo11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo11)
            Me.columnSaldo12 = New Global.System.Data.DataColumn("Saldo12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo12)
            Me.columnDeudora = New Global.System.Data.DataColumn("Deudora", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeudora)
            Me.columnClasificacion1 = New Global.System.Data.DataColumn("Clasificacion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasificacion1)
            Me.columnClasificacion2 = New Global.System.Data.DataColumn("Clasificacion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasificacion2)
            Me.columnMostrarEstadoFinanciero = New Global.System.Data.DataColumn("MostrarEstadoFinanciero", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMostrarEstadoFinanciero)
            Me.columnPromedioAnual = New Global.System.Data.DataColumn("PromedioAnual", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromedioAnual)
            Me.columnCodigo4 = New Global.System.Data.DataColumn("Codigo4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo4)
            Me.columnCodigo5 = New Global.System.Data.DataColumn("Codigo5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo5)
            Me.columnCodigo6 = New Global.System.Data.DataColumn("Codigo6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo6)
            Me.columnCodigo7 = New Global.System.Data.DataColumn("Codigo7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo7)
            Me.columnCodigo8 = New Global.System.Data.DataColumn("Codigo8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo8)
            Me.columnCodigo9 = New Global.System.Data.DataColumn("Codigo9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo9)
            Me.columnCodigo10 = New Global.System.Data.DataColumn("Codigo10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo10)
            Me.columnSubcuenta2 = New Global.System.Data.DataColumn("Subcuenta2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubcuenta2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("ConstraintPrim", New Global.System.Data.DataColumn() {Me.columnSubcuenta, Me.columnEjer}, True))
            Me.columnSubcuenta.AllowDBNull = False
            Me.columnSubcuenta.MaxLength = 15
            Me.columnEjer.AllowDBNull = False
            Me.columnNombreCuenta.MaxLength = 40
            Me.columnGrupo.MaxLength = 20
            Me.columnNumSuc.MaxLength = 4
            Me.columnCódigo1.MaxLength = 4
            Me.column_USUARIO.MaxLength = 4
            Me.column_FMOD.MaxLength = 10
            Me.columnNum_Dep.MaxLength = 3
            Me.columnNumSuc1.MaxLength = 4
            Me.columnCodigo2.MaxLength = 4
            Me.columnCodigo3.MaxLength = 4
            Me.columnSubcuentaNumero.MaxLength = 15
            Me.columnSaldo1.ReadOnly = True
            Me.columnSaldo2.ReadOnly = True
            Me.columnSaldo3.ReadOnly = True
            Me.columnSaldo4.ReadOnly = True
            Me.columnSaldo5.ReadOnly = True
            Me.columnSaldo6.ReadOnly = True
            Me.columnSaldo7.ReadOnly = True
            Me.columnSaldo8.ReadOnly = True
            Me.columnSaldo9.ReadOnly = True
            Me.columnSaldo10.ReadOnly = True
            Me.columnSaldo11.ReadOnly = True
            Me.columnSaldo12.ReadOnly = True
            Me.columnPromedioAnual.ReadOnly = True
            Me.columnCodigo4.MaxLength = 5
            Me.columnCodigo5.MaxLength = 5
            Me.columnCodigo6.MaxLength = 5
            Me.columnCodigo7.MaxLength = 5
            Me.columnCodigo8.MaxLength = 5
            Me.columnCodigo9.MaxLength = 5
            Me.columnCodigo10.MaxLength = 5
            Me.columnSubcuenta2.ReadOnly = True
            Me.columnCODIGO = New Global.System.Data.DataColumn("CODIGO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODIGO)
            Me.columnIDCUENTA = New Global.System.Data.DataColumn("IDCUENTA", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDCUENTA)
            Me.columnCONCEPTO = New Global.System.Data.DataColumn("CONCEPTO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONCEPTO)
            Me.columnBALANZA = New Global.System.Data.DataColumn("BALANZA", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBALANZA)
            Me.columnSALDOAF = New Global.System.Data.DataColumn("SALDOAF", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALDOAF)
            Me.columnFUSION = New Global.System.Data.DataColumn("FUSION", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFUSION)
            Me.columnCATALOGO = New Global.System.Data.DataColumn("CATALOGO", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCATALOGO)
            Me.columnIDTIPO = New Global.System.Data.DataColumn("IDTIPO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDTIPO)
            Me.columnINICIO = New Global.System.Data.DataColumn("INICIO", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINICIO)
            Me.columnCARGOS = New Global.System.Data.DataColumn("CARGOS", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARGOS)
            Me.columnABONOS = New Global.System.Data.DataColumn("ABONOS", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABONOS)
            Me.columnACUMULADO = New Global.System.Data.DataColumn("ACUMULADO", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACUMULADO)
            Me.columnENERO = New Global.System.Data.DataColumn("ENERO", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENERO)
            Me.columnFEBRERO = New Global.System.Data.DataColumn("FEBRERO", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEBRERO)
            Me.columnMARZO = New Global.System.Data.DataColumn("MARZO", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARZO)
            Me.columnABRIL = New Global.System.Data.DataColumn("ABRIL", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABRIL)
            Me.columnMAYO = New Global.System.Data.DataColumn("MAYO", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAYO)
            Me.columnJUNIO = New Global.System.Data.DataColumn("JUNIO", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJUNIO)
            Me.columnJULIO = New Global.System.Data.DataColumn("JULIO", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJULIO)
            Me.columnAGOSTO = New Global.System.Data.DataColumn("AGOSTO", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGOSTO)
            Me.columnSEPTIEMBRE = New Global.System.Data.DataColumn("SEPTIEMBRE", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEPTIEMBRE)
            Me.columnOCTUBRE = New Global.System.Data.DataColumn("OCTUBRE", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOCTUBRE)
            Me.columnNOVIEMBRE = New Global.System.Data.DataColumn("NOVIEMBRE", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOVIEMBRE)
            Me.columnDICIEMBRE = New Global.System.Data.DataColumn("DICIEMBRE", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDICIEMBRE)
            Me.columntotaliii = New Global.System.Data.DataColumn("totaliii", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotaliii)
            Me.columntotalivi = New Global.System.Data.DataColumn("totalivi", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalivi)
            Me.columntotalv = New Global.System.Data.DataColumn("totalv", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalv)
            Me.columnCUENTA = New Global.System.Data.DataColumn("CUENTA", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUENTA)
            Me.columnTipoTercero = New Global.System.Data.DataColumn("TipoTercero", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoTercero)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewCUENTAS2Row() As CUENTAS2Row
            Return CType(Me.NewRow, CUENTAS2Row)
        End Function
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitExtendedProperties()
            Me.TableName = "CUENTAS2"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CUENTAS2RowChanged(Me, New CUENTAS2RowChangeEvent(CType(e.Row, CUENTAS2Row), e.Action))
        End Sub
        
    End Class
    
End Class
End Namespace
