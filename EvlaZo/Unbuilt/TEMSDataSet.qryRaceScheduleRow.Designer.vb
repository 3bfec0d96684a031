Option Strict Off
Option Explicit On


Partial Public Class TEMSDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class qryRaceScheduleRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryRaceSchedule As qryRaceScheduleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryRaceSchedule = CType(Me.Table,qryRaceScheduleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RaceListID() As UInteger
            Get
                Return CType(Me(Me.tableqryRaceSchedule.RaceListIDColumn),UInteger)
            End Get
            Set
                Me(Me.tableqryRaceSchedule.RaceListIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RaceNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryRaceSchedule.RaceNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RaceNo' in table 'qryRaceSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRaceSchedule.RaceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RaceType() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRaceSchedule.RaceTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RaceType' in table 'qryRaceSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRaceSchedule.RaceTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompetitionID() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryRaceSchedule.CompetitionIDColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompetitionID' in table 'qryRaceSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRaceSchedule.CompetitionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RaceTime() As TimeSpan
            Get
                Try 
                    Return CType(Me(Me.tableqryRaceSchedule.RaceTimeColumn),TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RaceTime' in table 'qryRaceSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRaceSchedule.RaceTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRaceSchedule.ReTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReTime' in table 'qryRaceSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRaceSchedule.ReTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventId() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryRaceSchedule.EventIdColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventId' in table 'qryRaceSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRaceSchedule.EventIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewNo1() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryRaceSchedule.CrewNo1Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewNo1' in table 'qryRaceSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRaceSchedule.CrewNo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRaceSchedule.CrewName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewName1' in table 'qryRaceSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRaceSchedule.CrewName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewClub1() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRaceSchedule.CrewClub1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewClub1' in table 'qryRaceSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRaceSchedule.CrewClub1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewNo2() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryRaceSchedule.CrewNo2Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewNo2' in table 'qryRaceSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRaceSchedule.CrewNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRaceSchedule.CrewName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewName2' in table 'qryRaceSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRaceSchedule.CrewName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewClub2() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRaceSchedule.CrewClub2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewClub2' in table 'qryRaceSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRaceSchedule.CrewClub2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewNoWin() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryRaceSchedule.CrewNoWinColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewNoWin' in table 'qryRaceSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRaceSchedule.CrewNoWinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewNameWin() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRaceSchedule.CrewNameWinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewNameWin' in table 'qryRaceSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRaceSchedule.CrewNameWinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewClubWin() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRaceSchedule.CrewClubWinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewClubWin' in table 'qryRaceSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRaceSchedule.CrewClubWinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProgressToRace() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryRaceSchedule.ProgressToRaceColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProgressToRace' in table 'qryRaceSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRaceSchedule.ProgressToRaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WonBy() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryRaceSchedule.WonByColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WonBy' in table 'qryRaceSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRaceSchedule.WonByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRaceSchedule.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'qryRaceSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRaceSchedule.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventIDEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRaceSchedule.EventIDELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventIDEL' in table 'qryRaceSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRaceSchedule.EventIDELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameToClub1() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRaceSchedule.NameToClub1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameToClub1' in table 'qryRaceSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRaceSchedule.NameToClub1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameToClub2() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRaceSchedule.NameToClub2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameToClub2' in table 'qryRaceSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRaceSchedule.NameToClub2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameToClubWin() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRaceSchedule.NameToClubWinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameToClubWin' in table 'qryRaceSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRaceSchedule.NameToClubWinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRaceNoNull() As Boolean
            Return Me.IsNull(Me.tableqryRaceSchedule.RaceNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRaceNoNull()
            Me(Me.tableqryRaceSchedule.RaceNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRaceTypeNull() As Boolean
            Return Me.IsNull(Me.tableqryRaceSchedule.RaceTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRaceTypeNull()
            Me(Me.tableqryRaceSchedule.RaceTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompetitionIDNull() As Boolean
            Return Me.IsNull(Me.tableqryRaceSchedule.CompetitionIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompetitionIDNull()
            Me(Me.tableqryRaceSchedule.CompetitionIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRaceTimeNull() As Boolean
            Return Me.IsNull(Me.tableqryRaceSchedule.RaceTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRaceTimeNull()
            Me(Me.tableqryRaceSchedule.RaceTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReTimeNull() As Boolean
            Return Me.IsNull(Me.tableqryRaceSchedule.ReTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReTimeNull()
            Me(Me.tableqryRaceSchedule.ReTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEventIdNull() As Boolean
            Return Me.IsNull(Me.tableqryRaceSchedule.EventIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEventIdNull()
            Me(Me.tableqryRaceSchedule.EventIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCrewNo1Null() As Boolean
            Return Me.IsNull(Me.tableqryRaceSchedule.CrewNo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCrewNo1Null()
            Me(Me.tableqryRaceSchedule.CrewNo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCrewName1Null() As Boolean
            Return Me.IsNull(Me.tableqryRaceSchedule.CrewName1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCrewName1Null()
            Me(Me.tableqryRaceSchedule.CrewName1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCrewClub1Null() As Boolean
            Return Me.IsNull(Me.tableqryRaceSchedule.CrewClub1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCrewClub1Null()
            Me(Me.tableqryRaceSchedule.CrewClub1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCrewNo2Null() As Boolean
            Return Me.IsNull(Me.tableqryRaceSchedule.CrewNo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCrewNo2Null()
            Me(Me.tableqryRaceSchedule.CrewNo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCrewName2Null() As Boolean
            Return Me.IsNull(Me.tableqryRaceSchedule.CrewName2Column)
        End Function
        
    End Class
    
End Class
