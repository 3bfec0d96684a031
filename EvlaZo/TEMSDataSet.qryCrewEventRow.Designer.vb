Option Strict Off
Option Explicit On

Partial Public Class TEMSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryCrewEventRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoxedEvent() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.CoxedEventColumn),UInt64)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoxedEvent' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.CoxedEventColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARACrewStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.ARACrewStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARACrewStatus' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.ARACrewStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinAge() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.MinAgeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinAge' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.MinAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxAge() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.MaxAgeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxAge' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.MaxAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubCat() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.SubCatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubCat' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.SubCatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SponsorIDEL() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.SponsorIDELColumn),UInt32)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SponsorIDEL' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.SponsorIDELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DrawString() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.DrawStringColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrawString' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.DrawStringColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TrophyIDEL() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.TrophyIDELColumn),UInt32)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrophyIDEL' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.TrophyIDELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PageIndex() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.PageIndexColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PageIndex' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.PageIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lightweight() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.LightweightColumn),UInt64)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lightweight' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.LightweightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BoatName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.BoatNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BoatName' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.BoatNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DrawType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.DrawTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrawType' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.DrawTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FinalTime() As System.TimeSpan
            Get
                Return CType(Me(Me.tableqryCrewEvent.FinalTimeColumn),Global.System.TimeSpan)
            End Get
            Set
                Me(Me.tableqryCrewEvent.FinalTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BROEEventID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.BROEEventIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BROEEventID' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.BROEEventIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomEventID() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.CustomEventIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomEventID' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.CustomEventIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.EventInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventInfo' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.EventInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.EventNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventNotes' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.EventNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property crewrnd() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.crewrndColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'crewrnd' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.crewrndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewListID() As Integer
            Get
                Return CType(Me(Me.tableqryCrewEvent.CrewListIDColumn),Integer)
            End Get
            Set
                Me(Me.tableqryCrewEvent.CrewListIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARACrewIDCL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.ARACrewIDCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARACrewIDCL' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.ARACrewIDCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARACrewName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.ARACrewNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARACrewName' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.ARACrewNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompetitionID() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.CompetitionIDColumn),UInt32)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompetitionID' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.CompetitionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventIdentifier() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.EventIdentifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventIdentifier' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.EventIdentifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OriginalEventIdentifier() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.OriginalEventIdentifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalEventIdentifier' in table 'qryCrewEvent' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.OriginalEventIdentifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubmittingClub() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.SubmittingClubColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubmittingClub' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.SubmittingClubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateSubmitted() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.DateSubmittedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateSubmitted' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.DateSubmittedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paid() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.PaidColumn),UInt64)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.PaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaidDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.PaidDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaidDate' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.PaidDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Withdrawn() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.WithdrawnColumn),UInt64)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Withdrawn' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.WithdrawnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scratched() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.ScratchedColumn),UInt64)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scratched' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.ScratchedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OARAAccepted() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.OARAAcceptedColumn),UInt64)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OARAAccepted' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.OARAAcceptedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Refunded() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.RefundedColumn),UInt64)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Refunded' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.RefundedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rejected() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.RejectedColumn),UInt64)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rejected' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.RejectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Composite() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.CompositeColumn),UInt64)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Composite' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.CompositeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.CrewNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewNotes' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.CrewNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Registered() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.RegisteredColumn),UInt64)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Registered' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.RegisteredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewStr() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCrewEvent.CrewStrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewStr' in table 'qryCrewEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCrewEvent.CrewStrColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
