Option Strict Off
Option Explicit On

Namespace ElraDor
Partial Public Class Auditoria_DS
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ComprobantesDiarioRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ParentDocumentosRow() As AuditoriaMuestrasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("AuditoriaMuestras_ComprobantesDiario")),AuditoriaMuestrasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("AuditoriaMuestras_ComprobantesDiario"))
            End Set
        End Property
    End Class
    
    Public NotInheritable Class DocumentosDetalleRow2
        Inherits Global.System.Data.DataRow
        
        Private _documentosDetalleTable As DocumentosDetalleDataTable
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._documentosDetalleTable = CType(Me.Table,DocumentosDetalleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntValue1() As Integer
            Get
                Return CType(Me(Me._documentosDetalleTable.NoCodPadreColumn),Integer)
            End Get
            Set
                Me(Me._documentosDetalleTable.NoCodPadreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntValue2() As Integer
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.CoDPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column CoDP in table [Documentos].[DocumentosDetalle] is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.CoDPColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StringValue1() As String
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.CoPrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column CoPr in table [Documentos].[DocumentosDetalle] is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.CoPrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateValue1() As Date
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.FechElabMinColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FechElabMin in table [Documentos].[DocumentosDetalle] "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.FechElabMinColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoubleValue1() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.Total_Unid_PediColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Total_Unid_Pedi in table [Documentos].[DocumentosDetall"& _ 
                            "e] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.Total_Unid_PediColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleValue2() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.Total_Unid_VentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Total_Unid_Vent in table [Documentos].[DocumentosDetall"& _ 
                            "e] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.Total_Unid_VentColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoubleValue3() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.Saldo_UnidColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Saldo_Unid in table [Documentos].[DocumentosDetalle] is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.Saldo_UnidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleValue4() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.Total_Pdte_V_SalidaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Total_Pdte_V_Salida in table [Documentos].[DocumentosDeta"& _ 
                            "lle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.Total_Pdte_V_SalidaColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoubleValue5() As Double
            Get
                Return CType(Me(Me._documentosDetalleTable.Pdte_V_SalidaColumn),Double)
            End Get
            Set
                Me(Me._documentosDetalleTable.Pdte_V_SalidaColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoubleValue6() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.Total_Pdte_V_ReemplazoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Total_Pdte_V_Reemplazo in table [Documentos].[Documentos"& _ 
                            "Detalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.Total_Pdte_V_ReemplazoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleValue7() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.DoubleValue7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column DoubleValue7 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.DoubleValue7Column) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StringValue2() As String
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.StringValue2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column StringValue2 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.StringValue2Column) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StringValue3() As String
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.StringValue3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column StringValue3 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.StringValue3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleValue8() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.DoubleValue8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column DoubleValue8 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.DoubleValue8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleValue9() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.DoubleValue9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column DoubleValue9 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.DoubleValue9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleValue10() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.DoubleValue10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column DoubleValue10 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.DoubleValue10Column) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoubleValue11() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.DoubleValue11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column DoubleValue11 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.DoubleValue11Column) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoubleValue12() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.DoubleValue12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column DoubleValue12 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.DoubleValue12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StringValue4() As String
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.StringValue4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column StringValue4 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.StringValue4Column) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IntValue3() As Integer
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.IntValue3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column IntValue3 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.IntValue3Column) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoubleValue13() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.DoubleValue13Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column DoubleValue13 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.DoubleValue13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleValue14() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.DoubleValue14Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column DoubleValue14 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.DoubleValue14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleValue15() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.DoubleValue15Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column DoubleValue15 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.DoubleValue15Column) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoubleValue16() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.DoubleValue16Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column DoubleValue16 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.DoubleValue16Column) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoubleValue17() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.DoubleValue17Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column DoubleValue17 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.DoubleValue17Column) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StringValue5() As String
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.StringValue5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column StringValue5 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.StringValue5Column) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BoolValue1() As Boolean
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.BoolValue1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column BoolValue1 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.BoolValue1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StringValue6() As String
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.StringValue6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column StringValue6 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.StringValue6Column) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StringValue7() As String
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.StringValue7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column StringValue7 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.StringValue7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BoolValue2() As Boolean
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.BoolValue2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column BoolValue2 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.BoolValue2Column) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoubleValue18() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.DoubleValue18Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column DoubleValue18 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.DoubleValue18Column) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoubleValue19() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.DoubleValue19Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column DoubleValue19 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.DoubleValue19Column) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoubleValue20() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.DoubleValue20Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column DoubleValue20 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.DoubleValue20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DoubleValue21() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.DoubleValue21Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column DoubleValue21 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.DoubleValue21Column) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoubleValue22() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.DoubleValue22Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column DoubleValue22 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.DoubleValue22Column) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoubleValue23() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.DoubleValue23Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column DoubleValue23 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.DoubleValue23Column) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoubleValue24() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.DoubleValue24Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column DoubleValue24 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.DoubleValue24Column) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoubleValue25() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.DoubleValue25Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column DoubleValue25 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.DoubleValue25Column) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoubleValue26() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.DoubleValue26Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column DoubleValue26 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.DoubleValue26Column) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoubleValue27() As Double
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.DoubleValue27Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column DoubleValue27 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.DoubleValue27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StringValue8() As String
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.StringValue8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column StringValue8 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.StringValue8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntValue4() As Integer
            Get
                Try 
                    Return CType(Me(Me._documentosDetalleTable.IntValue4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column IntValue4 in table [Documentos].[DocumentosDetalle] is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._documentosDetalleTable.IntValue4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ParentDocumentosRowAlt() As AuditoriaMuestrasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Documentos_Documentos_Detalle")),AuditoriaMuestrasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Documentos_Documentos_Detalle"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public NotInheritable Class DocumentosDetalleRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As DocumentosDetalleRow2
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DocumentosDetalleRow2, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As DocumentosDetalleRow2
            Get
                Return Me._row
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._action
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public NotInheritable Class DocumentosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As AuditoriaProyectoRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AuditoriaProyectoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AuditoriaProyectoRow
            Get
                Return Me._row
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._action
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Partial Public NotInheritable Class AuditoriaRolesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As AuditoriaRolesRow
        
        Private _action As Global.System.Data.DataRowAction
    End Class
End Class
End Namespace
