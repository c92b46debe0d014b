Namespace ElraDor
Partial Public Class DS_HOTEL
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class CheckInInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField01() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBCode),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBCode in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBCode) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField02() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBPassportNo),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBPassportNo in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBPassportNo) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField03() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBVisaNo),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBVisaNo in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBVisaNo) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntField01() As Integer
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBVisaType),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBVisaType in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBVisaType) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField04() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBVisaRef),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBVisaRef in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBVisaRef) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField05() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBCreatedUser),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBCreatedUser in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBCreatedUser) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField06() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBCreatedComputer),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBCreatedComputer in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBCreatedComputer) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField07() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBLastUpdatedUser),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBLastUpdatedUser in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBLastUpdatedUser) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField08() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBLastUpdatedComputer),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBLastUpdatedComputer in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBLastUpdatedComputer) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField09() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBApprovedUser),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBApprovedUser in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBApprovedUser) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField10() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBApprovedComputer),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBApprovedComputer in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBApprovedComputer) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField11() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBVoidUser),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBVoidUser in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBVoidUser) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntField02() As Integer
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.MWZCode),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column MWZCode in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.MWZCode) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntField03() As Integer
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBGuestType),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBGuestType in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBGuestType) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateField01() As Date
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBCreatedTimestamp),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBCreatedTimestamp in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBCreatedTimestamp) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField12() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBLastUpdatedTimestamp),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBLastUpdatedTimestamp in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBLastUpdatedTimestamp) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateField02() As Date
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBApprovedTimestamp),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBApprovedTimestamp in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBApprovedTimestamp) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField13() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBVoidTimestamp),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBVoidTimestamp in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBVoidTimestamp) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DecimalField01() As Double
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBRunNo),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBRunNo in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBRunNo) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntField04() As Integer
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBCompCode),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBCompCode in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBCompCode) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField14() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBStatus),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBStatus in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBStatus) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagField01() As Boolean
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.HBHVisible),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column HBHVisible in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.HBHVisible) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FlagField02() As Boolean
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.cab),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column cab in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.cab) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField15() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBTerminationUser),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBTerminationUser in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBTerminationUser) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField16() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBTerminationComputer),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBTerminationComputer in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBTerminationComputer) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateField03() As Date
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBTerminationTimestamp),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBTerminationTimestamp in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBTerminationTimestamp) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField17() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBVoidReason),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBVoidReason in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBVoidReason) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntField05() As Integer
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBDocFamilyCode),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBDocFamilyCode in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBDocFamilyCode) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField18() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBVoidComputer),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBVoidComputer in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBVoidComputer) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateField04() As Date
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBApprovedCancelTimestamp),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBApprovedCancelTimestamp in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBApprovedCancelTimestamp) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateField05() As Date
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBApprovedVoidTimestamp),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBApprovedVoidTimestamp in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBApprovedVoidTimestamp) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DecimalField02() As Double
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBNoOfPax),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBNoOfPax in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBNoOfPax) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField19() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBTerminationApprovedUser),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBTerminationApprovedUser in table HOT_CheckInInfo is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBTerminationApprovedUser) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateField06() As Date
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBTerminationApprovedTimestamp),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBTerminationApprovedTimestamp in table HOT_CheckInInfo is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBTerminationApprovedTimestamp) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField20() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBTerminationApprovedComputer),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBTerminationApprovedComputer in table HOT_CheckInInfo is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBTerminationApprovedComputer) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateField07() As Date
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBTerminationDate),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBTerminationDate in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBTerminationDate) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField21() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBTerminationReason),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBTerminationReason in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBTerminationReason) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField22() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBTerminationComputerBackup),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBTerminationComputerBackup in table HOT_CheckInInfo is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBTerminationComputerBackup) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField23() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.Remarks),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Remarks in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.Remarks) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField24() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBCardNo),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBCardNo in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBCardNo) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField25() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBCardHolderName),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBCardHolderName in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBCardHolderName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateField08() As Date
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBCardExpiryDate),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBCardExpiryDate in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBCardExpiryDate) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateField09() As Date
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBCheckInDate),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBCheckInDate in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBCheckInDate) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateField10() As Date
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBCheckOutDate),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBCheckOutDate in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBCheckOutDate) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateField11() As Date
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBDueInDate),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBDueInDate in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBDueInDate) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TextField26() As String
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBCheckInBy),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBCheckInBy in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBCheckInBy) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DecimalField03() As Double
            Get
                Try 
                    Return CType(Me(Me._checkInInfoTable.KGBOutstandingAmt),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column KGBOutstandingAmt in table HOT_CheckInInfo is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._checkInInfoTable.KGBOutstandingAmt) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
