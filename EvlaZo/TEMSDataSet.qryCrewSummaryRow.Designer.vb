Option Strict Off
Option Explicit On

Partial Public Class TEMSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryCrewSummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryCrewSummary As qryCrewSummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property crewrnd() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.crewrndColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'crewrnd' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.crewrndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewListID() As Integer
            Get
                Return CType(Me(Me.tableqryCrewSummary.CrewListIDColumn),Integer)
            End Get
            Set
                Me(Me.tableqryCrewSummary.CrewListIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARACrewIDCL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.ARACrewIDCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARACrewIDCL' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.ARACrewIDCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARACrewName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.ARACrewNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARACrewName' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.ARACrewNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompetitionID() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.CompetitionIDColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompetitionID' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.CompetitionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventIdentifier() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.EventIdentifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventIdentifier' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.EventIdentifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OriginalEventIdentifier() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.OriginalEventIdentifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalEventIdentifier' in table 'qryCrewSummary' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.OriginalEventIdentifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubmittingClub() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.SubmittingClubColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubmittingClub' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.SubmittingClubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateSubmitted() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.DateSubmittedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateSubmitted' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.DateSubmittedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paid() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.PaidColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.PaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaidDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.PaidDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaidDate' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.PaidDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Withdrawn() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.WithdrawnColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Withdrawn' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.WithdrawnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scratched() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.ScratchedColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scratched' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.ScratchedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OARAAccepted() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.OARAAcceptedColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OARAAccepted' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.OARAAcceptedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Refunded() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.RefundedColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Refunded' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.RefundedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rejected() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.RejectedColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rejected' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.RejectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Composite() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.CompositeColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Composite' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.CompositeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.CrewNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewNotes' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.CrewNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Registered() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.RegisteredColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Registered' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.RegisteredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewStr() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.CrewStrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewStr' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.CrewStrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewCost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.CrewCostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewCost' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.CrewCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.SAIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAID' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.SAIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.EMIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMID' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.EMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.CrewNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewNo' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.CrewNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SumOfRowingPointsNo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.SumOfRowingPointsNoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumOfRowingPointsNo' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.SumOfRowingPointsNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SumOfScullingPointsNo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.SumOfScullingPointsNoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumOfScullingPointsNo' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.SumOfScullingPointsNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AvgOfMastersAge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.AvgOfMastersAgeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvgOfMastersAge' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.AvgOfMastersAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxOfJuniorAge() As Long
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.MaxOfJuniorAgeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxOfJuniorAge' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.MaxOfJuniorAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinOfJuniorAge() As Long
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.MinOfJuniorAgeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinOfJuniorAge' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.MinOfJuniorAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinOfMastersAge() As Long
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.MinOfMastersAgeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinOfMastersAge' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.MinOfMastersAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AllJuniors() As Long
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.AllJuniorsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllJuniors' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.AllJuniorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AllMasters() As Long
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.AllMastersColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllMasters' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.AllMastersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeniorAge() As Long
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.SeniorAgeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeniorAge' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.SeniorAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.SANameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAName' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.SANameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.SAMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAMobile' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.SAMobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.SAEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAEmail' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.SAEmailColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
