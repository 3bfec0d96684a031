Option Strict Off
Option Explicit On

Partial Public Class TEMSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryESTDrawRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryESTDraw As qryESTDrawDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.EventNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventNo' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.EventNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.EventNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventName' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.EventNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventIdentifierEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.EventIdentifierELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventIdentifierEL' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.EventIdentifierELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FinalOrder() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.FinalOrderColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalOrder' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.FinalOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompetitionID() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.CompetitionIDColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompetitionID' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.CompetitionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumberRowers() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.NumberRowersColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumberRowers' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.NumberRowersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventType() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.EventTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventType' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.EventTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.GenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gender' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.GenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sculling() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.ScullingColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sculling' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.ScullingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoxedEvent() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.CoxedEventColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoxedEvent' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.CoxedEventColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARACrewStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.ARACrewStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARACrewStatus' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.ARACrewStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinAge() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.MinAgeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinAge' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.MinAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MaxAge() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.MaxAgeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxAge' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.MaxAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubCat() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.SubCatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubCat' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.SubCatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SponsorIDEL() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.SponsorIDELColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SponsorIDEL' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.SponsorIDELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DrawString() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.DrawStringColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrawString' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.DrawStringColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TrophyIDEL() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.TrophyIDELColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrophyIDEL' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.TrophyIDELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PageIndex() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.PageIndexColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PageIndex' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.PageIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lightweight() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.LightweightColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lightweight' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.LightweightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BoatName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.BoatNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BoatName' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.BoatNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DrawType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.DrawTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrawType' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.DrawTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FinalTime() As System.TimeSpan
            Get
                Dim Value As Object = Me(Me.tableqryESTDraw.FinalTimeColumn)
                If (Value Is Global.System.DBNull.Value) Then
                    Return Nothing
                Else
                    Return CType(Value,Global.System.TimeSpan)
                End If
            End Get
            Set
                Me(Me.tableqryESTDraw.FinalTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SponsorID() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.SponsorIDColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SponsorID' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.SponsorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SponsorName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.SponsorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SponsorName' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.SponsorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SponsorPhoneNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.SponsorPhoneNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SponsorPhoneNo' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.SponsorPhoneNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SponsorLink() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.SponsorLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SponsorLink' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.SponsorLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SponsorImage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.SponsorImageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SponsorImage' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.SponsorImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SponsorNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.SponsorNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SponsorNote' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.SponsorNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CompetitionYear() As Short
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.CompetitionYearColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompetitionYear' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.CompetitionYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TrophyID() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.TrophyIDColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrophyID' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.TrophyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TrophyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.TrophyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrophyName' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.TrophyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TrophyNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.TrophyNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrophyNote' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.TrophyNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TrophyImage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.TrophyImageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrophyImage' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.TrophyImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewCount() As Long
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.CrewCountColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewCount' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.CrewCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventText() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryESTDraw.EventTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventText' in table 'qryESTDraw' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryESTDraw.EventTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEventNoNull() As Boolean
            Return Me.IsNull(Me.tableqryESTDraw.EventNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEventNoNull()
            Me(Me.tableqryESTDraw.EventNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEventNameNull() As Boolean
            Return Me.IsNull(Me.tableqryESTDraw.EventNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEventNameNull()
            Me(Me.tableqryESTDraw.EventNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEventIdentifierELNull() As Boolean
            Return Me.IsNull(Me.tableqryESTDraw.EventIdentifierELColumn)
        End Function
        
    End Class
    
End Class
