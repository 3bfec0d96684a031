Option Strict Off
Option Explicit On

Partial Public Class TEMSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryWinnersbyEventRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FinalTime() As System.TimeSpan
            Get
                Return CType(Me(Me.tableqryWinnersbyEvent.FinalTimeColumn),System.TimeSpan)
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.FinalTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SponsorID() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.SponsorIDColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SponsorID' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.SponsorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SponsorName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.SponsorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SponsorName' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.SponsorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SponsorPhoneNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.SponsorPhoneNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SponsorPhoneNo' in table 'qryWinnersbyEvent' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.SponsorPhoneNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SponsorLink() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.SponsorLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SponsorLink' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.SponsorLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SponsorImage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.SponsorImageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SponsorImage' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.SponsorImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SponsorNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.SponsorNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SponsorNote' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.SponsorNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompetitionYear() As Short
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.CompetitionYearColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompetitionYear' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.CompetitionYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TrophyID() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.TrophyIDColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrophyID' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.TrophyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TrophyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.TrophyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrophyName' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.TrophyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TrophyNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.TrophyNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrophyNote' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.TrophyNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TrophyImage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.TrophyImageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrophyImage' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.TrophyImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewCount() As Long
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.CrewCountColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewCount' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.CrewCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RaceListID() As UInteger
            Get
                Return CType(Me(Me.tableqryWinnersbyEvent.RaceListIDColumn),UInteger)
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.RaceListIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RaceNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.RaceNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RaceNo' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.RaceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RaceType() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.RaceTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RaceType' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.RaceTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RaceTime() As System.TimeSpan
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.RaceTimeColumn),System.TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RaceTime' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.RaceTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.ReTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReTime' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.ReTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewNo1() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.CrewNo1Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewNo1' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.CrewNo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewNo2() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.CrewNo2Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewNo2' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.CrewNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewNoWin() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.CrewNoWinColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewNoWin' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.CrewNoWinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProgressToRace() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.ProgressToRaceColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProgressToRace' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.ProgressToRaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.CrewName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewName1' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.CrewName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewClub1() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.CrewClub1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewClub1' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.CrewClub1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.CrewName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewName2' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.CrewName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewClub2() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.CrewClub2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewClub2' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.CrewClub2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewNameWin() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.CrewNameWinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewNameWin' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.CrewNameWinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewClubWin() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.CrewClubWinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewClubWin' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.CrewClubWinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WonBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryWinnersbyEvent.WonByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WonBy' in table 'qryWinnersbyEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryWinnersbyEvent.WonByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEventNoNull() As Boolean
            Return Me.IsNull(Me.tableqryWinnersbyEvent.EventNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEventNoNull()
            Me(Me.tableqryWinnersbyEvent.EventNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEventNameNull() As Boolean
            Return Me.IsNull(Me.tableqryWinnersbyEvent.EventNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEventNameNull()
            Me(Me.tableqryWinnersbyEvent.EventNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEventIdentifierELNull() As Boolean
            Return Me.IsNull(Me.tableqryWinnersbyEvent.EventIdentifierELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEventIdentifierELNull()
            Me(Me.tableqryWinnersbyEvent.EventIdentifierELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFinalOrderNull() As Boolean
            Return Me.IsNull(Me.tableqryWinnersbyEvent.FinalOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFinalOrderNull()
            Me(Me.tableqryWinnersbyEvent.FinalOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCompetitionIDNull() As Boolean
            Return Me.IsNull(Me.tableqryWinnersbyEvent.CompetitionIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCompetitionIDNull()
            Me(Me.tableqryWinnersbyEvent.CompetitionIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNumberRowersNull() As Boolean
            Return Me.IsNull(Me.tableqryWinnersbyEvent.NumberRowersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNumberRowersNull()
            Me(Me.tableqryWinnersbyEvent.NumberRowersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEventTypeNull() As Boolean
            Return Me.IsNull(Me.tableqryWinnersbyEvent.EventTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEventTypeNull()
            Me(Me.tableqryWinnersbyEvent.EventTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGenderNull() As Boolean
            Return Me.IsNull(Me.tableqryWinnersbyEvent.GenderColumn)
        End Function
        
    End Class
    
End Class
