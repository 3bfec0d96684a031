Option Strict Off
Option Explicit On

Partial Public Class TEMSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryNoOppoRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryNoOppo As qryNoOppoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BoatID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryNoOppo.BoatIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BoatID' in table 'qryNoOppo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryNoOppo.BoatIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DivisionAssigned() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryNoOppo.DivisionAssignedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DivisionAssigned' in table 'qryNoOppo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryNoOppo.DivisionAssignedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewCount() As Long
            Get
                Return CType(Me(Me.tableqryNoOppo.CrewCountColumn),Long)
            End Get
            Set
                Me(Me.tableqryNoOppo.CrewCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewListID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryNoOppo.CrewListIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewListID' in table 'qryNoOppo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryNoOppo.CrewListIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARACrewIDCL() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryNoOppo.ARACrewIDCLColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARACrewIDCL' in table 'qryNoOppo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryNoOppo.ARACrewIDCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventIdentifier() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryNoOppo.EventIdentifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventIdentifier' in table 'qryNoOppo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryNoOppo.EventIdentifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SumOfRowingPointsNo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryNoOppo.SumOfRowingPointsNoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumOfRowingPointsNo' in table 'qryNoOppo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryNoOppo.SumOfRowingPointsNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SumOfScullingPointsNo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryNoOppo.SumOfScullingPointsNoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumOfScullingPointsNo' in table 'qryNoOppo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryNoOppo.SumOfScullingPointsNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AvgOfMastersAge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryNoOppo.AvgOfMastersAgeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvgOfMastersAge' in table 'qryNoOppo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryNoOppo.AvgOfMastersAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxOfJuniorAge() As Long
            Get
                Try 
                    Return CType(Me(Me.tableqryNoOppo.MaxOfJuniorAgeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxOfJuniorAge' in table 'qryNoOppo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryNoOppo.MaxOfJuniorAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinOfJuniorAge() As Long
            Get
                Try 
                    Return CType(Me(Me.tableqryNoOppo.MinOfJuniorAgeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinOfJuniorAge' in table 'qryNoOppo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryNoOppo.MinOfJuniorAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinOfMastersAge() As Long
            Get
                Try 
                    Return CType(Me(Me.tableqryNoOppo.MinOfMastersAgeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinOfMastersAge' in table 'qryNoOppo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryNoOppo.MinOfMastersAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AllJuniors() As String
            Get
                Return CType(Me(Me.tableqryNoOppo.AllJuniorsColumn),String)
            End Get
            Set
                Me(Me.tableqryNoOppo.AllJuniorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AllMasters() As String
            Get
                Return CType(Me(Me.tableqryNoOppo.AllMastersColumn),String)
            End Get
            Set
                Me(Me.tableqryNoOppo.AllMastersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeniorAge() As String
            Get
                Return CType(Me(Me.tableqryNoOppo.SeniorAgeColumn),String)
            End Get
            Set
                Me(Me.tableqryNoOppo.SeniorAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MastersAge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryNoOppo.MastersAgeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MastersAge' in table 'qryNoOppo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryNoOppo.MastersAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JuniorAge() As Long
            Get
                Try 
                    Return CType(Me(Me.tableqryNoOppo.JuniorAgeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JuniorAge' in table 'qryNoOppo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryNoOppo.JuniorAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAContactID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryNoOppo.SAContactIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAContactID' in table 'qryNoOppo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryNoOppo.SAContactIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompetitionIDSA() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryNoOppo.CompetitionIDSAColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompetitionIDSA' in table 'qryNoOppo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryNoOppo.CompetitionIDSAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryNoOppo.SANameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAName' in table 'qryNoOppo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryNoOppo.SANameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryNoOppo.SAMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAMobile' in table 'qryNoOppo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryNoOppo.SAMobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryNoOppo.SAEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAEmail' in table 'qryNoOppo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryNoOppo.SAEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAHome() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryNoOppo.SAHomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAHome' in table 'qryNoOppo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryNoOppo.SAHomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAWork() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryNoOppo.SAWorkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAWork' in table 'qryNoOppo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryNoOppo.SAWorkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubIndexSAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryNoOppo.ClubIndexSACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubIndexSAC' in table 'qryNoOppo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryNoOppo.ClubIndexSACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EntrySec() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryNoOppo.EntrySecColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntrySec' in table 'qryNoOppo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryNoOppo.EntrySecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property competition() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryNoOppo.competitionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'competition' in table 'qryNoOppo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryNoOppo.competitionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompetitionDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryNoOppo.CompetitionDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompetitionDate' in table 'qryNoOppo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryNoOppo.CompetitionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscrewrndNull() As Boolean
            Return Me.IsNull(Me.tableqryNoOppo.crewrndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcrewrndNull()
            Me(Me.tableqryNoOppo.crewrndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsARACrewIDCLCCNull() As Boolean
            Return Me.IsNull(Me.tableqryNoOppo.ARACrewIDCLCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetARACrewIDCLCCNull()
            Me(Me.tableqryNoOppo.ARACrewIDCLCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsARACrewNameNull() As Boolean
            Return Me.IsNull(Me.tableqryNoOppo.ARACrewNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetARACrewNameNull()
            Me(Me.tableqryNoOppo.ARACrewNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompetitionIDNull() As Boolean
            Return Me.IsNull(Me.tableqryNoOppo.CompetitionIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompetitionIDNull()
            Me(Me.tableqryNoOppo.CompetitionIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEventIdentifierCCNull() As Boolean
            Return Me.IsNull(Me.tableqryNoOppo.EventIdentifierCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEventIdentifierCCNull()
            Me(Me.tableqryNoOppo.EventIdentifierCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOriginalEventIdentifierNull() As Boolean
            Return Me.IsNull(Me.tableqryNoOppo.OriginalEventIdentifierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOriginalEventIdentifierNull()
            Me(Me.tableqryNoOppo.OriginalEventIdentifierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubmittingClubNull() As Boolean
            Return Me.IsNull(Me.tableqryNoOppo.SubmittingClubColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubmittingClubNull()
            Me(Me.tableqryNoOppo.SubmittingClubColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDateSubmittedNull() As Boolean
            Return Me.IsNull(Me.tableqryNoOppo.DateSubmittedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDateSubmittedNull()
            Me(Me.tableqryNoOppo.DateSubmittedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPaidNull() As Boolean
            Return Me.IsNull(Me.tableqryNoOppo.PaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPaidNull()
            Me(Me.tableqryNoOppo.PaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPaidDateNull() As Boolean
            Return Me.IsNull(Me.tableqryNoOppo.PaidDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPaidDateNull()
            Me(Me.tableqryNoOppo.PaidDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWithdrawnNull() As Boolean
            Return Me.IsNull(Me.tableqryNoOppo.WithdrawnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWithdrawnNull()
            Me(Me.tableqryNoOppo.WithdrawnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsScratchedNull() As Boolean
            Return Me.IsNull(Me.tableqryNoOppo.ScratchedColumn)
        End Function
        
    End Class
    
End Class
