Namespace ElraDor
Partial Public Class DS_HOTEL
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class PlanRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PlanDate() As Date
            Get
                Try 
                    Return CType(Me(Me._planesTable.PLA_FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PLA_Fecha' de la tabla 'HOT_Planes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._planesTable.PLA_FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PlanEnabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me._planesTable.PLA_ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PLA_Activo' de la tabla 'HOT_Planes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._planesTable.PLA_ActivoColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public NotInheritable Class HotCheckInInfoMovimientosRow
        Inherits Global.System.Data.DataRow
        
        Private _movementsTable As HOT_CheckInInfoMovimientosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal e As Global.System.Data.DataRowBuilder)
            MyBase.New(e)
            Me._movementsTable = CType(Me.Table,HOT_CheckInInfoMovimientosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MovementId() As Integer
            Get
                Return CType(Me(Me._movementsTable.CIH_SecuenciaColumn),Integer)
            End Get
            Set
                Me(Me._movementsTable.CIH_SecuenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MovementCount() As Integer
            Get
                Try 
                    Return CType(Me(Me._movementsTable.CIH_CodigoPacienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIH_CodigoPaciente' de la tabla 'HOT_CheckInInfoMovimiento"& _ 
                            "s' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._movementsTable.CIH_CodigoPacienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MovementOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me._movementsTable.CIH_CodigoExpedienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIH_CodigoExpediente' de la tabla 'HOT_CheckInInfoMovimientos"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._movementsTable.CIH_CodigoExpedienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MovementStatus() As Integer
            Get
                Try 
                    Return CType(Me(Me._movementsTable.CIH_NumeroRegistroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIH_NumeroRegistro' de la tabla 'HOT_CheckInInfoMovimientos"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._movementsTable.CIH_NumeroRegistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MovementNote() As String
            Get
                Try 
                    Return CType(Me(Me._movementsTable.CIH_CodigoPasaporteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIH_CodigoPasaporte' de la tabla 'HOT_CheckInInfoMovimiento"& _ 
                            "s' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._movementsTable.CIH_CodigoPasaporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MovementDate() As Date
            Get
                Try 
                    Return CType(Me(Me._movementsTable.CIH_IngresoFechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIH_IngresoFecha' de la tabla 'HOT_CheckInInfoMovimientos' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._movementsTable.CIH_IngresoFechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MovementRoomId() As Integer
            Get
                Try 
                    Return CType(Me(Me._movementsTable.CIH_IngresoHoraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIH_IngresoHora' de la tabla 'HOT_CheckInInfoMovimientos' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._movementsTable.CIH_IngresoHoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MovementGuest() As String
            Get
                Try 
                    Return CType(Me(Me._movementsTable.CIH_IngresoObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIH_IngresoObservaciones' de la tabla 'HOT_CheckInInfoMovimi"& _ 
                            "entos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._movementsTable.CIH_IngresoObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MovementNights() As Integer
            Get
                Try 
                    Return CType(Me(Me._movementsTable.CIH_SalidaHoraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIH_SalidaHora' de la tabla 'HOT_CheckInInfoMovimientos' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._movementsTable.CIH_SalidaHoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MovementAgency() As String
            Get
                Try 
                    Return CType(Me(Me._movementsTable.CIH_SalidaObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIH_SalidaObservaciones' de la tabla 'HOT_CheckInInfoMovimie"& _ 
                            "ntos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._movementsTable.CIH_SalidaObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MovementVoucher() As String
            Get
                Try 
                    Return CType(Me(Me._movementsTable.CIH_UsuarioAnulacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIH_UsuarioAnulacion' de la tabla 'HOT_CheckInInfoMovimientos"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._movementsTable.CIH_UsuarioAnulacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MovementCode() As Integer
            Get
                Try 
                    Return CType(Me(Me._movementsTable.CIH_AnulacionHoraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIH_AnulacionHora' de la tabla 'HOT_CheckInInfoMovimientos'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._movementsTable.CIH_AnulacionHoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MovementDetail() As String
            Get
                Try 
                    Return CType(Me(Me._movementsTable.CIH_MotivoAnulacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIH_MotivoAnulacion' de la tabla 'HOT_CheckInInfoMovimientos'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._movementsTable.CIH_MotivoAnulacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MovementAmount() As Double
            Get
                Try 
                    Return CType(Me(Me._movementsTable.CIH_TipoCambioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIH_TipoCambio' de la tabla 'HOT_CheckInInfoMovimientos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._movementsTable.CIH_TipoCambioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MovementReference() As String
            Get
                Try 
                    Return CType(Me(Me._movementsTable.CIH_MonedaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CIH_Moneda' de la tabla 'HOT_CheckInInfoMovimientos' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._movementsTable.CIH_MonedaColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public NotInheritable Class RoomsCronogramaRow
        Inherits Global.System.Data.DataRow
        
        Private _cronogramaTable As RoomsCronogramaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal e As Global.System.Data.DataRowBuilder)
            MyBase.New(e)
            Me._cronogramaTable = CType(Me.Table,RoomsCronogramaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RoomCronoId() As Integer
            Get
                Return CType(Me(Me._cronogramaTable.RCR_SecuenciaColumn),Integer)
            End Get
            Set
                Me(Me._cronogramaTable.RCR_SecuenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RoomCronoNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me._cronogramaTable.RCR_CodigoPacienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RCR_CodigoPaciente' de la tabla 'RoomsCronograma' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._cronogramaTable.RCR_CodigoPacienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RoomCronoFloor() As Integer
            Get
                Try 
                    Return CType(Me(Me._cronogramaTable.RCR_CodigoExpedienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RCR_CodigoExpediente' de la tabla 'RoomsCronograma' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._cronogramaTable.RCR_CodigoExpedienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RoomCronoCapacity() As Integer
            Get
                Try 
                    Return CType(Me(Me._cronogramaTable.RCR_NumeroRegistroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RCR_NumeroRegistro' de la tabla 'RoomsCronograma' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._cronogramaTable.RCR_NumeroRegistroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RoomCronoPrice() As Integer
            Get
                Try 
                    Return CType(Me(Me._cronogramaTable.RCR_CodigoPasaporteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RCR_CodigoPasaporte' de la tabla 'RoomsCronograma' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._cronogramaTable.RCR_CodigoPasaporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RoomCronoStatus() As Integer
            Get
                Try 
                    Return CType(Me(Me._cronogramaTable.RCR_CañonProtegeAgregarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RCR_CañonProtegeAgregar' de la tabla 'RoomsCronograma' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me._cronogramaTable.RCR_CañonProtegeAgregarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RoomCronoType() As String
            Get
                Try 
                    Return CType(Me(Me._cronogramaTable.RCR_NumeroFacturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RCR_NumeroFactura' de la tabla 'RoomsCronograma' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me._cronogramaTable.RCR_NumeroFacturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RoomCronoName() As String
            Get
                Try 
                    Return CType(Me(Me._cronogramaTable.RCR_NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RCR_Nombre' de la tabla 'RoomsCronograma' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._cronogramaTable.RCR_NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RoomCronoActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me._cronogramaTable.RCR_PaqueteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RCR_Paquete' de la tabla 'RoomsCronograma' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._cronogramaTable.RCR_PaqueteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RoomCronoOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me._cronogramaTable.RCR_CodigoCamaristaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RCR_CodigoCamarista' de la tabla 'RoomsCronograma' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me._cronogramaTable.RCR_CodigoCamaristaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RoomCronoGroup() As Integer
            Get
                Try 
                    Return CType(Me(Me._cronogramaTable.RCR_CodigoLiquidacionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RCR_CodigoLiquidacion' de la tabla 'RoomsCronograma' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._cronogramaTable.RCR_CodigoLiquidacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RoomCronoCode() As String
            Get
                Try 
                    Return CType(Me(Me._cronogramaTable.RCR_RoomIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RCR_RoomId' de la tabla 'RoomsCronograma' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._cronogramaTable.RCR_RoomIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RoomCronoLabel() As String
            Get
                Try 
                    Return CType(Me(Me._cronogramaTable.RCR_EstadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RCR_Estado' de la tabla 'RoomsCronograma' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._cronogramaTable.RCR_EstadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RoomCronoSource() As String
            Get
                Try 
                    Return CType(Me(Me._cronogramaTable.RCR_MedicoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RCR_Medico' de la tabla 'RoomsCronograma' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._cronogramaTable.RCR_MedicoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RoomCronoStart() As Date
            Get
                Try 
                    Return CType(Me(Me._cronogramaTable.RCR_FechaCronogramaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RCR_FechaCronograma' de la tabla 'RoomsCronograma' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me._cronogramaTable.RCR_FechaCronogramaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RoomCronoEnd() As Date
            Get
                Try 
                    Return CType(Me(Me._cronogramaTable.RCR_FechaHoldColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RCR_FechaHold' de la tabla 'RoomsCronograma' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._cronogramaTable.RCR_FechaHoldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ParentHotelRow() As HotelRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations(Global.Singletons.SecondaryResource.GetString2(2072960))),HotelRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations(Global.Singletons.SecondaryResource.GetString2(2072960)))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public NotInheritable Class Catalogos1Row2
        Inherits Global.System.Data.DataRow
        
        Private _catalogosTable As Catalogos1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal e As Global.System.Data.DataRowBuilder)
            MyBase.New(e)
            Me._catalogosTable = CType(Me.Table,Catalogos1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CatalogCode() As String
            Get
                Return CType(Me(Me._catalogosTable.CMBC_CodigoEColumn),String)
            End Get
            Set
                Me(Me._catalogosTable.CMBC_CodigoEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CatalogOrder() As Integer
            Get
                Return CType(Me(Me._catalogosTable.CMBC_SecuencialColumn),Integer)
            End Get
            Set
                Me(Me._catalogosTable.CMBC_SecuencialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CatalogName() As String
            Get
                Try 
                    Return CType(Me(Me._catalogosTable.CMBC_DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CMBC_Descripcion' de la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._catalogosTable.CMBC_DescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CatalogDescription() As String
            Get
                Try 
                    Return CType(Me(Me._catalogosTable.CMBC_TamanoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CMBC_Tamano' de la tabla 'Catalogos1' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._catalogosTable.CMBC_TamanoColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class AgencyRow
        Inherits Global.System.Data.DataRow
        
        Private _agenciesTable As HOT_AgenciasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal e As Global.System.Data.DataRowBuilder)
            MyBase.New(e)
            Me._agenciesTable = CType(Me.Table,HOT_AgenciasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AgencyId() As Integer
            Get
                Return CType(Me(Me._agenciesTable.AGE_CodigoColumn),Integer)
            End Get
            Set
                Me(Me._agenciesTable.AGE_CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AgencyName() As String
            Get
                Try 
                    Return CType(Me(Me._agenciesTable.AGE_NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AGE_Nombre' de la tabla 'HOT_Agencias' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._agenciesTable.AGE_NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AgencyAddress() As String
            Get
                Try 
                    Return CType(Me(Me._agenciesTable.AGE_DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AGE_Direccion' de la tabla 'HOT_Agencias' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._agenciesTable.AGE_DireccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AgencyPhone() As String
            Get
                Try 
                    Return CType(Me(Me._agenciesTable.AGE_Teleono1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AGE_Teleono1' de la tabla 'HOT_Agencias' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._agenciesTable.AGE_Teleono1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AgencyEmail() As String
            Get
                Try 
                    Return CType(Me(Me._agenciesTable.AGE_Telefono2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AGE_Telefono2' de la tabla 'HOT_Agencias' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._agenciesTable.AGE_Telefono2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AgencyContact() As String
            Get
                Try 
                    Return CType(Me(Me._agenciesTable.AGE_Fax1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AGE_Fax1' de la tabla 'HOT_Agencias' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._agenciesTable.AGE_Fax1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AgencyCommission() As Integer
            Get
                Try 
                    Return CType(Me(Me._agenciesTable.AGE_FacturarComisionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AGE_FacturarComision' de la tabla 'HOT_Agencias' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._agenciesTable.AGE_FacturarComisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AgencyStatus() As Integer
            Get
                Try 
                    Return CType(Me(Me._agenciesTable.AGE_FacturarPorcentajeDeComisionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AGE_FacturarPorcentajeDeComision' de la tabla 'HOT_Agencias"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._agenciesTable.AGE_FacturarPorcentajeDeComisionColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
