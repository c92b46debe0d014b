Namespace ElraDor
Partial Friend NotInheritable Class EmployeesDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class EmployeeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateColumn01() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.FECHA_NOTA_PERIODO_ACTIVIDADColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna FECHA_NOTA_PERIODO_ACTIVIDAD de la tabla RRHH_EMPLE"& _ 
                            "ADOS está establecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.FECHA_NOTA_PERIODO_ACTIVIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextColumn02() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.NOTA_PERIODO_ACTIVIDADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna NOTA_PERIODO_ACTIVIDAD de la tabla RRHH_EMPLEADOS e"& _ 
                            "stá establecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.NOTA_PERIODO_ACTIVIDADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntegerColumn03() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.ID_CONTADOR_DOCUMENTO_DESTINOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna ID_CONTADOR_DOCUMENTO_DESTINO de la tabla RRHH_EMPLE"& _ 
                            "ADOS está establecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.ID_CONTADOR_DOCUMENTO_DESTINOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntegerColumn04() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.ID_CONTADOR_DOCUMENTO_ORIGENColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna ID_CONTADOR_DOCUMENTO_ORIGEN de la tabla RRHH_EMPLEA"& _ 
                            "DOS está establecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.ID_CONTADOR_DOCUMENTO_ORIGENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextColumn05() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.NOTA_CONTADOR_DOCUMENTO_DESTINOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna NOTA_CONTADOR_DOCUMENTO_DESTINO de la tabla RRHH_EMP"& _ 
                            "LEADOS está establecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.NOTA_CONTADOR_DOCUMENTO_DESTINOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextColumn06() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.NOTA_CONTADOR_DOCUMENTO_ORIGENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna NOTA_CONTADOR_DOCUMENTO_ORIGEN de la tabla RRHH_EMPL"& _ 
                            "EADOS está establecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.NOTA_CONTADOR_DOCUMENTO_ORIGENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextColumn07() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.NOMBRE_COMPLETO_EMPLEADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna NOMBRE_COMPLETO_EMPLEADO de la tabla RRHH_EMPLEADOS"& _ 
                            " está establecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.NOMBRE_COMPLETO_EMPLEADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextColumn08() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.NOMBRE_CONTADOR_DOCUMENTO_DESTINOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna NOMBRE_CONTADOR_DOCUMENTO_DESTINO de la tabla RRHH_E"& _ 
                            "MPLEADOS está establecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.NOMBRE_CONTADOR_DOCUMENTO_DESTINOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextColumn09() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.NOMBRE_CONTADOR_DOCUMENTO_ORIGENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna NOMBRE_CONTADOR_DOCUMENTO_ORIGEN de la tabla RRHH_EMP"& _ 
                            "LEADOS está establecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.NOMBRE_CONTADOR_DOCUMENTO_ORIGENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextColumn10() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.NOMBRE_COMERCIALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna NOMBRE_COMERCIAL de la tabla RRHH_EMPLEADOS está es"& _ 
                            "tablecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.NOMBRE_COMERCIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextColumn11() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.NOMBRE_EMPRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna NOMBRE_EMPRESA de la tabla RRHH_EMPLEADOS está est"& _ 
                            "ablecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.NOMBRE_EMPRESAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextColumn12() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.NOMBRE_JERARQUIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna NOMBRE_JERARQUIA de la tabla RRHH_EMPLEADOS está e"& _ 
                            "stablecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.NOMBRE_JERARQUIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextColumn13() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.NOMBRE_SUCURSALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna NOMBRE_SUCURSAL de la tabla RRHH_EMPLEADOS está est"& _ 
                            "ablecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.NOMBRE_SUCURSALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextColumn14() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.OBSERVACIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna OBSERVACION de la tabla RRHH_EMPLEADOS está establ"& _ 
                            "ecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.OBSERVACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextColumn15() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.OBSERVACION_INDICADORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna OBSERVACION_INDICADOR de la tabla RRHH_EMPLEADOS e"& _ 
                            "stá establecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.OBSERVACION_INDICADORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextColumn16() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.ORIGENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna ORIGEN de la tabla RRHH_EMPLEADOS está establecido "& _ 
                            "en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.ORIGENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextColumn17() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.PROTECCION_RIESGOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna PROTECCION_RIESGO de la tabla RRHH_EMPLEADOS está "& _ 
                            "establecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.PROTECCION_RIESGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextColumn18() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.REFERENCIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna REFERENCIA de la tabla RRHH_EMPLEADOS está establec"& _ 
                            "ido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.REFERENCIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextColumn19() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.REFERENCIA_CONTADORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna REFERENCIA_CONTADOR de la tabla RRHH_EMPLEADOS est"& _ 
                            "á establecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.REFERENCIA_CONTADORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextColumn20() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.SERIE_DOCUMENTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna SERIE_DOCUMENTO de la tabla RRHH_EMPLEADOS está es"& _ 
                            "tablecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.SERIE_DOCUMENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DecimalColumn21() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.SUELDO_NOMINALColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna SUELDO_NOMINAL de la tabla RRHH_EMPLEADOS está est"& _ 
                            "ablecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.SUELDO_NOMINALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DecimalColumn22() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.SUELDO_REEMBOLSADOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna SUELDO_REEMBOLSADO de la tabla RRHH_EMPLEADOS está "& _ 
                            "establecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.SUELDO_REEMBOLSADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DecimalColumn23() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.SUELDO_SOCIALColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna SUELDO_SOCIAL de la tabla RRHH_EMPLEADOS está est"& _ 
                            "ablecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.SUELDO_SOCIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DecimalColumn24() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.TOTAL_BRUTOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna TOTAL_BRUTO de la tabla RRHH_EMPLEADOS está estable"& _ 
                            "cido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.TOTAL_BRUTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DecimalColumn25() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.TOTAL_COBRADOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna TOTAL_COBRADO de la tabla RRHH_EMPLEADOS está estab"& _ 
                            "lecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.TOTAL_COBRADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DecimalColumn26() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.TOTAL_COMISIONESColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna TOTAL_COMISIONES de la tabla RRHH_EMPLEADOS está es"& _ 
                            "tablecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.TOTAL_COMISIONESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DecimalColumn27() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.TOTAL_DESCUENTOSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna TOTAL_DESCUENTOS de la tabla RRHH_EMPLEADOS está e"& _ 
                            "stablecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.TOTAL_DESCUENTOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DecimalColumn28() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.TOTAL_INGRESOSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna TOTAL_INGRESOS de la tabla RRHH_EMPLEADOS está esta"& _ 
                            "blecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.TOTAL_INGRESOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DecimalColumn29() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.TOTAL_NETOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna TOTAL_NETO de la tabla RRHH_EMPLEADOS está establec"& _ 
                            "ido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.TOTAL_NETOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DecimalColumn30() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.TOTAL_POR_COBRARColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna TOTAL_POR_COBRAR de la tabla RRHH_EMPLEADOS está es"& _ 
                            "tablecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.TOTAL_POR_COBRARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagColumn31() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.USA_ACCION_DISCIPLINARIAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna USA_ACCION_DISCIPLINARIA de la tabla RRHH_EMPLEADOS"& _ 
                            " está establecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.USA_ACCION_DISCIPLINARIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagColumn32() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.USA_CALBOFICIO_MASIVOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna USA_CALBOFICIO_MASIVO de la tabla RRHH_EMPLEADOS es"& _ 
                            "tá establecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.USA_CALBOFICIO_MASIVOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagColumn33() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.USA_CARGOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna USA_CARGO de la tabla RRHH_EMPLEADOS está establec"& _ 
                            "ido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.USA_CARGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagColumn34() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.USA_COBRO_PREVENTIVOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna USA_COBRO_PREVENTIVO de la tabla RRHH_EMPLEADOS es"& _ 
                            "tá establecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.USA_COBRO_PREVENTIVOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagColumn35() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.USA_COMISIONColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna USA_COMISION de la tabla RRHH_EMPLEADOS está esta"& _ 
                            "blecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.USA_COMISIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagColumn36() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.USA_DESCUENTO_PRESTAMOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna USA_DESCUENTO_PRESTAMO de la tabla RRHH_EMPLEADOS "& _ 
                            "está establecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.USA_DESCUENTO_PRESTAMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagColumn37() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.USA_HORA_EXTRAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna USA_HORA_EXTRA de la tabla RRHH_EMPLEADOS está es"& _ 
                            "tablecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.USA_HORA_EXTRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagColumn38() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.USA_MARCACIONColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna USA_MARCACION de la tabla RRHH_EMPLEADOS está est"& _ 
                            "ablecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.USA_MARCACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagColumn39() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.USA_OTRO_DESCUENTOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna USA_OTRO_DESCUENTO de la tabla RRHH_EMPLEADOS está "& _ 
                            "establecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.USA_OTRO_DESCUENTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagColumn40() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.USA_OTRO_INGRESOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna USA_OTRO_INGRESO de la tabla RRHH_EMPLEADOS está "& _ 
                            "establecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.USA_OTRO_INGRESOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextColumn41() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.VICERRECTORADOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna VICERRECTORADO de la tabla RRHH_EMPLEADOS está es"& _ 
                            "tablecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.VICERRECTORADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextColumn42() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.VICERRECTORADO_CONTADORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna VICERRECTORADO_CONTADOR de la tabla RRHH_EMPLEADOS"& _ 
                            " está establecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.VICERRECTORADO_CONTADORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextColumn43() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.VICERRECTORADO_DESIGNACIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna VICERRECTORADO_DESIGNACION de la tabla RRHH_EMPLEA"& _ 
                            "DOS está establecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.VICERRECTORADO_DESIGNACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagColumn44() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.VIGENTEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna VIGENTE de la tabla RRHH_EMPLEADOS está establecid"& _ 
                            "o en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.VIGENTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DecimalColumn45() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.VALOR_ACUMULADOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna VALOR_ACUMULADO de la tabla RRHH_EMPLEADOS está es"& _ 
                            "tablecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.VALOR_ACUMULADOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DecimalColumn46() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.VALOR_INICIALColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna VALOR_INICIAL de la tabla RRHH_EMPLEADOS está esta"& _ 
                            "blecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.VALOR_INICIALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextColumn47() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.VIGENCIA_APROBACIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna VIGENCIA_APROBACION de la tabla RRHH_EMPLEADOS est"& _ 
                            "á establecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.VIGENCIA_APROBACIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextColumn48() As String
            Get
                Try 
                    Return CType(Me(Me.tableRRHH_EMPLEADOS.VIGENCIA_INACTIVACIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor para la columna VIGENCIA_INACTIVACION de la tabla RRHH_EMPLEADOS e"& _ 
                            "stá establecido en un valor de DBNull Imposible obtener el valor.", e)
                End Try
            End Get
            Set
                Me(Me.tableRRHH_EMPLEADOS.VIGENCIA_INACTIVACIONColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
