Option Strict Off
Option Explicit On

Partial Public Class TEMSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryCrewSumsRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryCrewSums As qryCrewSumsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paid() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.PaidColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.PaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaidDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.PaidDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaidDate' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.PaidDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Withdrawn() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.WithdrawnColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Withdrawn' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.WithdrawnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scratched() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.ScratchedColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scratched' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.ScratchedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OARAAccepted() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.OARAAcceptedColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OARAAccepted' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.OARAAcceptedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Refunded() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.RefundedColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Refunded' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.RefundedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rejected() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.RejectedColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rejected' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.RejectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Composite() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.CompositeColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Composite' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.CompositeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.CrewNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewNotes' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.CrewNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Registered() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.RegisteredColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Registered' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.RegisteredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewStr() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.CrewStrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewStr' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.CrewStrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewCost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.CrewCostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewCost' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.CrewCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.SAIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAID' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.SAIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.EMIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMID' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.EMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.CrewNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewNo' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.CrewNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SumOfRowingPointsNo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.SumOfRowingPointsNoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumOfRowingPointsNo' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.SumOfRowingPointsNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SumOfScullingPointsNo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.SumOfScullingPointsNoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumOfScullingPointsNo' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.SumOfScullingPointsNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AvgOfMastersAge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.AvgOfMastersAgeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvgOfMastersAge' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.AvgOfMastersAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxOfJuniorAge() As Long
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.MaxOfJuniorAgeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxOfJuniorAge' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.MaxOfJuniorAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinOfJuniorAge() As Long
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.MinOfJuniorAgeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinOfJuniorAge' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.MinOfJuniorAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinOfMastersAge() As Long
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.MinOfMastersAgeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinOfMastersAge' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.MinOfMastersAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AllJuniors() As Integer
            Get
                Return CType(Me(Me.tableqryCrewSums.AllJuniorsColumn),Integer)
            End Get
            Set
                Me(Me.tableqryCrewSums.AllJuniorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AllMasters() As Integer
            Get
                Return CType(Me(Me.tableqryCrewSums.AllMastersColumn),Integer)
            End Get
            Set
                Me(Me.tableqryCrewSums.AllMastersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeniorAge() As Integer
            Get
                Return CType(Me(Me.tableqryCrewSums.SeniorAgeColumn),Integer)
            End Get
            Set
                Me(Me.tableqryCrewSums.SeniorAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.SANameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAName' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.SANameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.SAMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAMobile' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.SAMobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.SAEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAEmail' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.SAEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAHome() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.SAHomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAHome' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.SAHomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAWork() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.SAWorkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAWork' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.SAWorkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubIndexSAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.ClubIndexSACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubIndexSAC' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.ClubIndexSACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.EMNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMName' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.EMNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.EMMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMMobile' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.EMMobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.EMEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMEmail' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.EMEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMHome() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.EMHomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMHome' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.EMHomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMWork() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.EMWorkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMWork' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.EMWorkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubIndexEMC() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.ClubIndexEMCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubIndexEMC' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.ClubIndexEMCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property competition() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSums.competitionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'competition' in table 'qryCrewSums' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSums.competitionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
