Namespace ElraDor
Partial Public Class DS_HOTEL
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class HOT_TarifasRow
        Inherits Global.System.Data.DataRow
        
        Private _tarifasTable As HOT_TarifasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BasePrice() As Double
            Get
                Try 
                    Return CType(Me(Me._tarifasTable.BasePriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saef' de la tabla 'HOT_Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tarifasTable.BasePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Discount() As Double
            Get
                Try 
                    Return CType(Me(Me._tarifasTable.DiscountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saeg' de la tabla 'HOT_Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tarifasTable.DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotalPrice() As Double
            Get
                Try 
                    Return CType(Me(Me._tarifasTable.TotalPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saeh' de la tabla 'HOT_Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tarifasTable.TotalPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tax() As Double
            Get
                Try 
                    Return CType(Me(Me._tarifasTable.TaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saei' de la tabla 'HOT_Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tarifasTable.TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Commission() As Double
            Get
                Try 
                    Return CType(Me(Me._tarifasTable.CommissionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saej' de la tabla 'HOT_Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tarifasTable.CommissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NetPrice() As Double
            Get
                Try 
                    Return CType(Me(Me._tarifasTable.NetPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saek' de la tabla 'HOT_Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tarifasTable.NetPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Surcharge() As Double
            Get
                Try 
                    Return CType(Me(Me._tarifasTable.SurchargeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saem' de la tabla 'HOT_Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tarifasTable.SurchargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Deposit() As Double
            Get
                Try 
                    Return CType(Me(Me._tarifasTable.DepositColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saen' de la tabla 'HOT_Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tarifasTable.DepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ServiceFee() As Double
            Get
                Try 
                    Return CType(Me(Me._tarifasTable.ServiceFeeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saeo' de la tabla 'HOT_Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tarifasTable.ServiceFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MinimumStay() As Double
            Get
                Try 
                    Return CType(Me(Me._tarifasTable.MinimumStayColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saep' de la tabla 'HOT_Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tarifasTable.MinimumStayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExtraAdultPrice() As Double
            Get
                Try 
                    Return CType(Me(Me._tarifasTable.ExtraAdultPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saeq' de la tabla 'HOT_Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tarifasTable.ExtraAdultPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExtraChildPrice() As Double
            Get
                Try 
                    Return CType(Me(Me._tarifasTable.ExtraChildPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saes' de la tabla 'HOT_Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tarifasTable.ExtraChildPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WeekendPrice() As Double
            Get
                Try 
                    Return CType(Me(Me._tarifasTable.WeekendPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saet' de la tabla 'HOT_Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tarifasTable.WeekendPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HolidayPrice() As Double
            Get
                Try 
                    Return CType(Me(Me._tarifasTable.HolidayPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saev' de la tabla 'HOT_Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tarifasTable.HolidayPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BreakfastPrice() As Double
            Get
                Try 
                    Return CType(Me(Me._tarifasTable.BreakfastPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saew' de la tabla 'HOT_Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tarifasTable.BreakfastPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LunchPrice() As Double
            Get
                Try 
                    Return CType(Me(Me._tarifasTable.LunchPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saey' de la tabla 'HOT_Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tarifasTable.LunchPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DinnerPrice() As Double
            Get
                Try 
                    Return CType(Me(Me._tarifasTable.DinnerPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saez' de la tabla 'HOT_Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tarifasTable.DinnerPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TransferPrice() As Double
            Get
                Try 
                    Return CType(Me(Me._tarifasTable.TransferPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saf0' de la tabla 'HOT_Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tarifasTable.TransferPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ParkingPrice() As Double
            Get
                Try 
                    Return CType(Me(Me._tarifasTable.ParkingPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saf1' de la tabla 'HOT_Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tarifasTable.ParkingPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LatePrice() As Double
            Get
                Try 
                    Return CType(Me(Me._tarifasTable.LatePriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saf2' de la tabla 'HOT_Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tarifasTable.LatePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TarifaCode() As String
            Get
                Try 
                    Return CType(Me(Me._tarifasTable.TarifaCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'saf3' de la tabla 'HOT_Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._tarifasTable.TarifaCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Hotel() As HotelRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_HOT_Tarifas_HOT_FormasTarifa")),HotelRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_HOT_Tarifas_HOT_FormasTarifa"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class CheckInListRow
        Inherits Global.System.Data.DataRow
        
        Private _checkInListTable As ChekInListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal e As Global.System.Data.DataRowBuilder)
            MyBase.New(e)
            Me._checkInListTable = CType(Me.Table,ChekInListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RoomCount() As Integer
            Get
                Return CType(Me(Me._checkInListTable.RoomCountColumn),Integer)
            End Get
            Set
                Me(Me._checkInListTable.RoomCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckIn() As Date
            Get
                Try 
                    Return CType(Me(Me._checkInListTable.CheckInColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'shez' de la tabla 'ChekInList' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInListTable.CheckInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CheckOut() As Date
            Get
                Try 
                    Return CType(Me(Me._checkInListTable.CheckOutColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'shf0' de la tabla 'ChekInList' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInListTable.CheckOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Adults() As Integer
            Get
                Try 
                    Return CType(Me(Me._checkInListTable.AdultsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'shf1' de la tabla 'ChekInList' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInListTable.AdultsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Children() As Integer
            Get
                Try 
                    Return CType(Me(Me._checkInListTable.ChildrenColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'shf2' de la tabla 'ChekInList' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInListTable.ChildrenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GuestName() As String
            Get
                Try 
                    Return CType(Me(Me._checkInListTable.GuestNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'shf3' de la tabla 'ChekInList' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInListTable.GuestNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BookedOn() As Date
            Get
                Try 
                    Return CType(Me(Me._checkInListTable.BookedOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'shf4' de la tabla 'ChekInList' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInListTable.BookedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ModifiedOn() As Date
            Get
                Try 
                    Return CType(Me(Me._checkInListTable.ModifiedOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'shf5' de la tabla 'ChekInList' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInListTable.ModifiedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me._checkInListTable.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'shf6' de la tabla 'ChekInList' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInListTable.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me._checkInListTable.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'shf7' de la tabla 'ChekInList' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInListTable.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nights() As Integer
            Get
                Try 
                    Return CType(Me(Me._checkInListTable.NightsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'shf8' de la tabla 'ChekInList' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInListTable.NightsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Rooms() As Integer
            Get
                Try 
                    Return CType(Me(Me._checkInListTable.RoomsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'shf9' de la tabla 'ChekInList' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInListTable.RoomsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me._checkInListTable.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'shg0' de la tabla 'ChekInList' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInListTable.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Code() As Integer
            Get
                Try 
                    Return CType(Me(Me._checkInListTable.CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'shg1' de la tabla 'ChekInList' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInListTable.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me._checkInListTable.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'shg2' de la tabla 'ChekInList' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInListTable.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Reference() As String
            Get
                Try 
                    Return CType(Me(Me._checkInListTable.ReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'shg3' de la tabla 'ChekInList' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInListTable.ReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Price() As Double
            Get
                Try 
                    Return CType(Me(Me._checkInListTable.PriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'shg4' de la tabla 'ChekInList' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInListTable.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Total() As Double
            Get
                Try 
                    Return CType(Me(Me._checkInListTable.TotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'shg5' de la tabla 'ChekInList' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInListTable.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Paid() As Double
            Get
                Try 
                    Return CType(Me(Me._checkInListTable.PaidColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'shg6' de la tabla 'ChekInList' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInListTable.PaidColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public NotInheritable Class PlanRow
        Inherits Global.System.Data.DataRow
        
        Private _planesTable As HOT_PlanesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal e As Global.System.Data.DataRowBuilder)
            MyBase.New(e)
            Me._planesTable = CType(Me.Table,HOT_PlanesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PlanCode() As Integer
            Get
                Return CType(Me(Me._planesTable.PlanCodeColumn),Integer)
            End Get
            Set
                Me(Me._planesTable.PlanCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PlanName() As String
            Get
                Try 
                    Return CType(Me(Me._planesTable.PlanNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'shgj' de la tabla 'HOT_Planes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._planesTable.PlanNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PlanDescription() As String
            Get
                Try 
                    Return CType(Me(Me._planesTable.PlanDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'shgk' de la tabla 'HOT_Planes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._planesTable.PlanDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Capacity() As Integer
            Get
                Try 
                    Return CType(Me(Me._planesTable.CapacityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'shgl' de la tabla 'HOT_Planes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._planesTable.CapacityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ValidFrom() As Date
            Get
                Try 
                    Return CType(Me(Me._planesTable.ValidFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'shgm' de la tabla 'HOT_Planes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._planesTable.ValidFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me._planesTable.CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'shgn' de la tabla 'HOT_Planes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._planesTable.CategoryColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
