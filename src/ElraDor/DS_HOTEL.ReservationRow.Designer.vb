Namespace ElraDor
Partial Public Class DS_HOTEL
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class ReservationRow
        Inherits Global.System.Data.DataRow
        
        Private _reservacionesTable As HOT_ReservacionesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReservationText1() As String
            Get
                Try 
                    Return CType(Me(Me._reservacionesTable.Operacion_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Operacion_id, ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._reservacionesTable.Operacion_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReservationText2() As String
            Get
                Try 
                    Return CType(Me(Me._reservacionesTable.Operacion_idpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Operacion_idp, ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._reservacionesTable.Operacion_idpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReservationText3() As String
            Get
                Try 
                    Return CType(Me(Me._reservacionesTable.Operacion_movColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Operacion_mov, ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._reservacionesTable.Operacion_movColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReservationText4() As String
            Get
                Try 
                    Return CType(Me(Me._reservacionesTable.Operacion_idmovColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Operacion_idmov, ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._reservacionesTable.Operacion_idmovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReservationDate1() As Date
            Get
                Try 
                    Return CType(Me(Me._reservacionesTable.Operacion_fechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Operacion_fecha, ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._reservacionesTable.Operacion_fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReservationText5() As String
            Get
                Try 
                    Return CType(Me(Me._reservacionesTable.Operacion_cl_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Operacion_cl_id, ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._reservacionesTable.Operacion_cl_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReservationCount1() As Integer
            Get
                Try 
                    Return CType(Me(Me._reservacionesTable.Operacion_tasaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Operacion_tasa, ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._reservacionesTable.Operacion_tasaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReservationText6() As String
            Get
                Try 
                    Return CType(Me(Me._reservacionesTable.Operacion_conceptoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Operacion_concepto, ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._reservacionesTable.Operacion_conceptoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReservationText7() As String
            Get
                Try 
                    Return CType(Me(Me._reservacionesTable.Operacion_observacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Operacion_observacion, ya que es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._reservacionesTable.Operacion_observacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReservationText8() As String
            Get
                Try 
                    Return CType(Me(Me._reservacionesTable.Operacion_monedaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Operacion_moneda, ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._reservacionesTable.Operacion_monedaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReservationAmount1() As Double
            Get
                Try 
                    Return CType(Me(Me._reservacionesTable.Operacion_valor_dolarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Operacion_valor_dolar, ya que es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._reservacionesTable.Operacion_valor_dolarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReservationFlag1() As Boolean
            Get
                Try 
                    Return CType(Me(Me._reservacionesTable.Operacion_committedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Operacion_committed, ya que es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._reservacionesTable.Operacion_committedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReservationFlag2() As Boolean
            Get
                Try 
                    Return CType(Me(Me._reservacionesTable.Operacion_anuladoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Operacion_anulado, ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._reservacionesTable.Operacion_anuladoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReservationFlag3() As Boolean
            Get
                Try 
                    Return CType(Me(Me._reservacionesTable.Operacion_lockedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Operacion_locked, ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._reservacionesTable.Operacion_lockedColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class CheckInInfoRow
        Inherits Global.System.Data.DataRow
        
        Private _checkInInfoTable As HOT_CheckInInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._checkInInfoTable = CType(Me.Table,HOT_CheckInInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInNumber1() As Integer
            Get
                Return CType(Me(Me._checkInInfoTable.renglon_habColumn),Integer)
            End Get
            Set
                Me(Me._checkInInfoTable.renglon_habColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInNumber2() As Integer
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.ordinalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna ordinal, ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.ordinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInDate1() As Date
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.Checkin_fechahColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Checkin_fechah, ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.Checkin_fechahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInDate2() As Date
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.Checkot_fechahColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Checkot_fechah, ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.Checkot_fechahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInNumber3() As Integer
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.Checkin_cant_adultoshColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Checkin_cant_adultosh, ya que es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.Checkin_cant_adultoshColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInNumber4() As Integer
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.Checkin_cant_ninoshColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Checkin_cant_ninosh, ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.Checkin_cant_ninoshColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInNumber5() As Integer
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.Obser_id_contratosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Obser_id_contratos, ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.Obser_id_contratosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInText1() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.Obser_checkin_adultosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Obser_checkin_adultos, ya que es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.Obser_checkin_adultosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInText2() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.Obser_checkin_ninosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Obser_checkin_ninos, ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.Obser_checkin_ninosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInText3() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.Obser_checkin_bolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Obser_checkin_bol, ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.Obser_checkin_bolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInText4() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.Obser_checkin_plaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Obser_checkin_pla, ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.Obser_checkin_plaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInText5() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.Obser_checkin_tpvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Obser_checkin_tpv, ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.Obser_checkin_tpvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInText6() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.Obser_checkin_dpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Obser_checkin_dp, ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.Obser_checkin_dpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInText7() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.Obser_checkin_chtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Obser_checkin_cht, ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.Obser_checkin_chtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInText8() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.Obser_checkin_pdsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Obser_checkin_pds, ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.Obser_checkin_pdsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInText9() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.Obser_checkin_contaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Obser_checkin_conta, ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.Obser_checkin_contaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInText10() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.Obser_checkin_restColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Obser_checkin_rest, ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.Obser_checkin_restColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInDate3() As Date
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.Obser_checkin_fecha_etaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Obser_checkin_fecha_eta, ya que es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.Obser_checkin_fecha_etaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInDate4() As Date
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.Obser_checkin_fecha_etdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna Obser_checkin_fecha_etd, ya que es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.Obser_checkin_fecha_etdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInNumber6() As Integer
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.checkin_transportista_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna checkin_transportista_id, ya que es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.checkin_transportista_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInText11() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.checkin_ultimo_puerto_observacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna checkin_ultimo_puerto_observacion, ya "& _ 
                            "que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.checkin_ultimo_puerto_observacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInFlag1() As Boolean
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.CheckIn_Contrato_precio_careColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna CheckIn_Contrato_precio_care, ya que es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.CheckIn_Contrato_precio_careColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInFlag2() As Boolean
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.CheckIn_Contrato_precio_mantenimientoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna CheckIn_Contrato_precio_mantenimiento, "& _ 
                            "ya que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.CheckIn_Contrato_precio_mantenimientoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInFlag3() As Boolean
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.CheckIn_Contrato_precio_confortColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna CheckIn_Contrato_precio_confort, ya que "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.CheckIn_Contrato_precio_confortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInText12() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.checkin_proximo_puerto_observacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna checkin_proximo_puerto_observacion, y"& _ 
                            "a que es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.checkin_proximo_puerto_observacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInText13() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.checkin_pais_proximo_destinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna checkin_pais_proximo_destino, ya que e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.checkin_pais_proximo_destinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInNumber7() As Integer
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.checkin_user_activoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna checkin_user_activo, ya que es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.checkin_user_activoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInDate5() As Date
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.checkin_fecha_modificacionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna checkin_fecha_modificacion, ya que es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.checkin_fecha_modificacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInText14() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.CheckIn_Cliente_DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna CheckIn_Cliente_Direccion, ya que es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.CheckIn_Cliente_DireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInText15() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.CheckIn_Cliente_ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna CheckIn_Cliente_Provincia, ya que es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.CheckIn_Cliente_ProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInText16() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.checkin_usuario_creadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna checkin_usuario_creador, ya que es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.checkin_usuario_creadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInText17() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.CheckIn_PlanAlimentacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna CheckIn_PlanAlimentacion, ya que es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.CheckIn_PlanAlimentacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckInDate6() As Date
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.checkin_fecha_creacionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("No se puede obtener el valor de la columna checkin_fecha_creacion, ya que es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.checkin_fecha_creacionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
