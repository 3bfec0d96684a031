Option Strict Off
Option Explicit On

Partial Public Class TEMSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryCrewSummaryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAHome() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.SAHomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAHome' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.SAHomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAWork() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.SAWorkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAWork' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.SAWorkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubIndexSAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.ClubIndexSACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubIndexSAC' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.ClubIndexSACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.EMNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMName' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.EMNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.EMMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMMobile' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.EMMobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.EMEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMEmail' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.EMEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMHome() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.EMHomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMHome' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.EMHomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMWork() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.EMWorkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMWork' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.EMWorkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClubIndexEMC() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.ClubIndexEMCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClubIndexEMC' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.ClubIndexEMCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property competition() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.competitionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'competition' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.competitionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompetitionDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.CompetitionDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompetitionDate' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.CompetitionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARACrewIDS() As UInteger
            Get
                Return CType(Me(Me.tableqryCrewSummary.ARACrewIDSColumn),UInteger)
            End Get
            Set
                Me(Me.tableqryCrewSummary.ARACrewIDSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewID() As Integer
            Get
                Return CType(Me(Me.tableqryCrewSummary.CrewIDColumn),Integer)
            End Get
            Set
                Me(Me.tableqryCrewSummary.CrewIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OrigBowno() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.OrigBownoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrigBowno' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.OrigBownoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BowNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.BowNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BowNo' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.BowNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property competitionyear() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.competitionyearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'competitionyear' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.competitionyearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MembersID() As UInteger
            Get
                Return CType(Me(Me.tableqryCrewSummary.MembersIDColumn),UInteger)
            End Get
            Set
                Me(Me.tableqryCrewSummary.MembersIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MembershipNo() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.MembershipNoColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MembershipNo' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.MembershipNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MemberFirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.MemberFirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemberFirstName' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.MemberFirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MemberLastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.MemberLastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemberLastName' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.MemberLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MemberDOB() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.MemberDOBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemberDOB' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.MemberDOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScullingPointsNo() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.ScullingPointsNoColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScullingPointsNo' in table 'qryCrewSummary' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.ScullingPointsNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowingPointsNo() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.RowingPointsNoColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowingPointsNo' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.RowingPointsNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableqryCrewSummary.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableqryCrewSummary.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MembershipID() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.MembershipIDColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MembershipID' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.MembershipIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MembershipNoFull() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.MembershipNoFullColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MembershipNoFull' in table 'qryCrewSummary' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.MembershipNoFullColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExpiryYear() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.ExpiryYearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExpiryYear' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.ExpiryYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExpiryMonth() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.ExpiryMonthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExpiryMonth' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.ExpiryMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MastersAge() As Long
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.MastersAgeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MastersAge' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.MastersAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JuniorAge() As Long
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.JuniorAgeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JuniorAge' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.JuniorAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MembersClubIndex() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.MembersClubIndexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MembersClubIndex' in table 'qryCrewSummary' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.MembersClubIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MembersClubName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewSummary.MembersClubNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MembersClubName' in table 'qryCrewSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewSummary.MembersClubNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscrewrndNull() As Boolean
            Return Me.IsNull(Me.tableqryCrewSummary.crewrndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcrewrndNull()
            Me(Me.tableqryCrewSummary.crewrndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsARACrewIDCLNull() As Boolean
            Return Me.IsNull(Me.tableqryCrewSummary.ARACrewIDCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetARACrewIDCLNull()
            Me(Me.tableqryCrewSummary.ARACrewIDCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsARACrewNameNull() As Boolean
            Return Me.IsNull(Me.tableqryCrewSummary.ARACrewNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetARACrewNameNull()
            Me(Me.tableqryCrewSummary.ARACrewNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompetitionIDNull() As Boolean
            Return Me.IsNull(Me.tableqryCrewSummary.CompetitionIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompetitionIDNull()
            Me(Me.tableqryCrewSummary.CompetitionIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEventIdentifierNull() As Boolean
            Return Me.IsNull(Me.tableqryCrewSummary.EventIdentifierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEventIdentifierNull()
            Me(Me.tableqryCrewSummary.EventIdentifierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOriginalEventIdentifierNull() As Boolean
            Return Me.IsNull(Me.tableqryCrewSummary.OriginalEventIdentifierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOriginalEventIdentifierNull()
            Me(Me.tableqryCrewSummary.OriginalEventIdentifierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubmittingClubNull() As Boolean
            Return Me.IsNull(Me.tableqryCrewSummary.SubmittingClubColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubmittingClubNull()
            Me(Me.tableqryCrewSummary.SubmittingClubColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
