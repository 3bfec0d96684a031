Option Strict Off
Option Explicit On


'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Partial Public Class qryCrewEventTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    Private WithEvents _adapter As Global.MySql.Data.MySqlClient.MySqlDataAdapter
    
    Private _connection As Global.MySql.Data.MySqlClient.MySqlConnection
    
    Private _transaction As Global.MySql.Data.MySqlClient.MySqlTransaction
    
    Private _commandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand
    
    Private _clearBeforeFill As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.ClearBeforeFill = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Friend ReadOnly Property Adapter() As Global.MySql.Data.MySqlClient.MySqlDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Property Connection() As Global.MySql.Data.MySqlClient.MySqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            Me._connection = value
            If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                Me.Adapter.InsertCommand.Connection = value
            End If
            If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                Me.Adapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                Me.Adapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    CType(Me.CommandCollection(i),Global.MySql.Data.MySqlClient.MySqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Property Transaction() As Global.MySql.Data.MySqlClient.MySqlTransaction
        Get
            Return Me._transaction
        End Get
        Set
            Me._transaction = value
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                Me.CommandCollection(i).Transaction = Me._transaction
                i = (i + 1)
            Loop
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                Me.Adapter.DeleteCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                Me.Adapter.InsertCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                Me.Adapter.UpdateCommand.Transaction = Me._transaction
            End If
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected ReadOnly Property CommandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitAdapter()
        Me._adapter = New Global.MySql.Data.MySqlClient.MySqlDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "qryCrewEvent"
        tableMapping.ColumnMappings.Add("EventID", "EventID")
        tableMapping.ColumnMappings.Add("EventNo", "EventNo")
        tableMapping.ColumnMappings.Add("EventName", "EventName")
        tableMapping.ColumnMappings.Add("EventIdentifierEL", "EventIdentifierEL")
        tableMapping.ColumnMappings.Add("FinalOrder", "FinalOrder")
        tableMapping.ColumnMappings.Add("CompetitionIDEL", "CompetitionIDEL")
        tableMapping.ColumnMappings.Add("NumberRowers", "NumberRowers")
        tableMapping.ColumnMappings.Add("EventType", "EventType")
        tableMapping.ColumnMappings.Add("Gender", "Gender")
        tableMapping.ColumnMappings.Add("Sculling", "Sculling")
        tableMapping.ColumnMappings.Add("CoxedEvent", "CoxedEvent")
        tableMapping.ColumnMappings.Add("ARACrewStatus", "ARACrewStatus")
        tableMapping.ColumnMappings.Add("MinAge", "MinAge")
        tableMapping.ColumnMappings.Add("MaxAge", "MaxAge")
        tableMapping.ColumnMappings.Add("SubCat", "SubCat")
        tableMapping.ColumnMappings.Add("SponsorIDEL", "SponsorIDEL")
        tableMapping.ColumnMappings.Add("DrawString", "DrawString")
        tableMapping.ColumnMappings.Add("TrophyIDEL", "TrophyIDEL")
        tableMapping.ColumnMappings.Add("PageIndex", "PageIndex")
        tableMapping.ColumnMappings.Add("Lightweight", "Lightweight")
        tableMapping.ColumnMappings.Add("BoatName", "BoatName")
        tableMapping.ColumnMappings.Add("DrawType", "DrawType")
        tableMapping.ColumnMappings.Add("FinalTime", "FinalTime")
        tableMapping.ColumnMappings.Add("BROEEventID", "BROEEventID")
        tableMapping.ColumnMappings.Add("CustomEventID", "CustomEventID")
        tableMapping.ColumnMappings.Add("EventInfo", "EventInfo")
        tableMapping.ColumnMappings.Add("EventNotes", "EventNotes")
        tableMapping.ColumnMappings.Add("crewrnd", "crewrnd")
        tableMapping.ColumnMappings.Add("CrewListID", "CrewListID")
        tableMapping.ColumnMappings.Add("ARACrewIDCL", "ARACrewIDCL")
        tableMapping.ColumnMappings.Add("ARACrewName", "ARACrewName")
        tableMapping.ColumnMappings.Add("CompetitionID", "CompetitionID")
        tableMapping.ColumnMappings.Add("EventIdentifier", "EventIdentifier")
        tableMapping.ColumnMappings.Add("OriginalEventIdentifier", "OriginalEventIdentifier")
        tableMapping.ColumnMappings.Add("SubmittingClub", "SubmittingClub")
        tableMapping.ColumnMappings.Add("DateSubmitted", "DateSubmitted")
        tableMapping.ColumnMappings.Add("Paid", "Paid")
        tableMapping.ColumnMappings.Add("PaidDate", "PaidDate")
        tableMapping.ColumnMappings.Add("Withdrawn", "Withdrawn")
        tableMapping.ColumnMappings.Add("Scratched", "Scratched")
        tableMapping.ColumnMappings.Add("OARAAccepted", "OARAAccepted")
        tableMapping.ColumnMappings.Add("Refunded", "Refunded")
        tableMapping.ColumnMappings.Add("Rejected", "Rejected")
        tableMapping.ColumnMappings.Add("Composite", "Composite")
        tableMapping.ColumnMappings.Add("CrewNotes", "CrewNotes")
        tableMapping.ColumnMappings.Add("Registered", "Registered")
        tableMapping.ColumnMappings.Add("CrewStr", "CrewStr")
        tableMapping.ColumnMappings.Add("CrewCost", "CrewCost")
        tableMapping.ColumnMappings.Add("SAID", "SAID")
        tableMapping.ColumnMappings.Add("EMID", "EMID")
        tableMapping.ColumnMappings.Add("CrewNo", "CrewNo")
        tableMapping.ColumnMappings.Add("PaymentType", "PaymentType")
        tableMapping.ColumnMappings.Add("BoatID", "BoatID")
        tableMapping.ColumnMappings.Add("DivisionAssigned", "DivisionAssigned")
        Me._adapter.TableMappings.Add(tableMapping)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitConnection()
        Me._connection = New Global.MySql.Data.MySqlClient.MySqlConnection()
        Me._connection.ConnectionString = My.MySettings.Default.EvlaZoConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.MySql.Data.MySqlClient.MySqlCommand(0) {}
        Me._commandCollection(0) = New Global.MySql.Data.MySqlClient.MySqlCommand()
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = "SELECT `EventID`, `EventNo`, `EventName`, `EventIdentifierEL`, `FinalOrder`, `Com"& _ 
            "petitionIDEL`, `NumberRowers`, `EventType`, `Gender`, `Sculling`, `CoxedEvent`, "& _ 
            "`ARACrewStatus`, `MinAge`, `MaxAge`, `SubCat`, `SponsorIDEL`, `DrawString`, `Tro"& _ 
            "phyIDEL`, `PageIndex`, `Lightweight`, `BoatName`, `DrawType`, `FinalTime`, `BROE"& _ 
            "EventID`, `CustomEventID`, `EventInfo`, `EventNotes`, `crewrnd`, `CrewListID`, `"& _ 
            "ARACrewIDCL`, `ARACrewName`, `CompetitionID`, `EventIdentifier`, `OriginalEventI"& _ 
            "dentifier`, `SubmittingClub`, `DateSubmitted`, `Paid`, `PaidDate`, `Withdrawn`, "& _ 
            "`Scratched`, `OARAAccepted`, `Refunded`, `Rejected`, `Composite`, `CrewNotes`, `"& _ 
            "Registered`, `CrewStr`, `CrewCost`, `SAID`, `EMID`, `CrewNo`, `PaymentType`, `Bo"& _ 
            "atID`, `DivisionAssigned` FROM `TEMS`.`qryCrewEvent`"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Overridable Function Fill(ByVal dataTable As TEMSDataSet.qryCrewEventDataTable) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Overloads Overridable Function GetData() As TEMSDataSet.qryCrewEventDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As TEMSDataSet.qryCrewEventDataTable = New TEMSDataSet.qryCrewEventDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
End Class

'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Partial Public Class qryWinnersbyEventTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    Private WithEvents _adapter As Global.MySql.Data.MySqlClient.MySqlDataAdapter
    
    Private _connection As Global.MySql.Data.MySqlClient.MySqlConnection
    
    Private _transaction As Global.MySql.Data.MySqlClient.MySqlTransaction
    
    Private _commandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand
    
    Private _clearBeforeFill As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.ClearBeforeFill = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Friend ReadOnly Property Adapter() As Global.MySql.Data.MySqlClient.MySqlDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Property Connection() As Global.MySql.Data.MySqlClient.MySqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            Me._connection = value
            If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                Me.Adapter.InsertCommand.Connection = value
            End If
            If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                Me.Adapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                Me.Adapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    CType(Me.CommandCollection(i),Global.MySql.Data.MySqlClient.MySqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Property Transaction() As Global.MySql.Data.MySqlClient.MySqlTransaction
        Get
            Return Me._transaction
        End Get
        Set
            Me._transaction = value
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                Me.CommandCollection(i).Transaction = Me._transaction
                i = (i + 1)
            Loop
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                Me.Adapter.DeleteCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                Me.Adapter.InsertCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                Me.Adapter.UpdateCommand.Transaction = Me._transaction
            End If
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected ReadOnly Property CommandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitAdapter()
        Me._adapter = New Global.MySql.Data.MySqlClient.MySqlDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "qryWinnersbyEvent"
        tableMapping.ColumnMappings.Add("EventID", "EventID")
        tableMapping.ColumnMappings.Add("EventNo", "EventNo")
        tableMapping.ColumnMappings.Add("EventName", "EventName")
        tableMapping.ColumnMappings.Add("EventIdentifierEL", "EventIdentifierEL")
        tableMapping.ColumnMappings.Add("FinalOrder", "FinalOrder")
        tableMapping.ColumnMappings.Add("CompetitionID", "CompetitionID")
        tableMapping.ColumnMappings.Add("NumberRowers", "NumberRowers")
        tableMapping.ColumnMappings.Add("EventType", "EventType")
        tableMapping.ColumnMappings.Add("Gender", "Gender")
        tableMapping.ColumnMappings.Add("Sculling", "Sculling")
        tableMapping.ColumnMappings.Add("CoxedEvent", "CoxedEvent")
        tableMapping.ColumnMappings.Add("ARACrewStatus", "ARACrewStatus")
        tableMapping.ColumnMappings.Add("MinAge", "MinAge")
        tableMapping.ColumnMappings.Add("MaxAge", "MaxAge")
        tableMapping.ColumnMappings.Add("SubCat", "SubCat")
        tableMapping.ColumnMappings.Add("SponsorIDEL", "SponsorIDEL")
        tableMapping.ColumnMappings.Add("DrawString", "DrawString")
        tableMapping.ColumnMappings.Add("TrophyIDEL", "TrophyIDEL")
        tableMapping.ColumnMappings.Add("PageIndex", "PageIndex")
        tableMapping.ColumnMappings.Add("Lightweight", "Lightweight")
        tableMapping.ColumnMappings.Add("BoatName", "BoatName")
        tableMapping.ColumnMappings.Add("DrawType", "DrawType")
        tableMapping.ColumnMappings.Add("FinalTime", "FinalTime")
        tableMapping.ColumnMappings.Add("SponsorID", "SponsorID")
        tableMapping.ColumnMappings.Add("SponsorName", "SponsorName")
        tableMapping.ColumnMappings.Add("SponsorPhoneNo", "SponsorPhoneNo")
        tableMapping.ColumnMappings.Add("SponsorLink", "SponsorLink")
        tableMapping.ColumnMappings.Add("SponsorImage", "SponsorImage")
        tableMapping.ColumnMappings.Add("SponsorNote", "SponsorNote")
        tableMapping.ColumnMappings.Add("CompetitionYear", "CompetitionYear")
        tableMapping.ColumnMappings.Add("TrophyID", "TrophyID")
        tableMapping.ColumnMappings.Add("TrophyName", "TrophyName")
        tableMapping.ColumnMappings.Add("TrophyNote", "TrophyNote")
        tableMapping.ColumnMappings.Add("TrophyImage", "TrophyImage")
        tableMapping.ColumnMappings.Add("CrewCount", "CrewCount")
        tableMapping.ColumnMappings.Add("RaceListID", "RaceListID")
        tableMapping.ColumnMappings.Add("RaceNo", "RaceNo")
        tableMapping.ColumnMappings.Add("RaceType", "RaceType")
        tableMapping.ColumnMappings.Add("RaceTime", "RaceTime")
        tableMapping.ColumnMappings.Add("ReTime", "ReTime")
        tableMapping.ColumnMappings.Add("CrewNo1", "CrewNo1")
        tableMapping.ColumnMappings.Add("CrewNo2", "CrewNo2")
        tableMapping.ColumnMappings.Add("CrewNoWin", "CrewNoWin")
        tableMapping.ColumnMappings.Add("ProgressToRace", "ProgressToRace")
        tableMapping.ColumnMappings.Add("Notes", "Notes")
        tableMapping.ColumnMappings.Add("CrewName1", "CrewName1")
        tableMapping.ColumnMappings.Add("CrewClub1", "CrewClub1")
        tableMapping.ColumnMappings.Add("CrewName2", "CrewName2")
        tableMapping.ColumnMappings.Add("CrewClub2", "CrewClub2")
        tableMapping.ColumnMappings.Add("CrewNameWin", "CrewNameWin")
        tableMapping.ColumnMappings.Add("CrewClubWin", "CrewClubWin")
        tableMapping.ColumnMappings.Add("WonBy", "WonBy")
        Me._adapter.TableMappings.Add(tableMapping)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitConnection()
        Me._connection = New Global.MySql.Data.MySqlClient.MySqlConnection()
        Me._connection.ConnectionString = My.MySettings.Default.EvlaZoConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.MySql.Data.MySqlClient.MySqlCommand(0) {}
        Me._commandCollection(0) = New Global.MySql.Data.MySqlClient.MySqlCommand()
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = "SELECT        qryWinnersbyEvent.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM  "& _ 
            "          qryWinnersbyEvent"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Overridable Function Fill(ByVal dataTable As TEMSDataSet.qryWinnersbyEventDataTable) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Overloads Overridable Function GetData() As TEMSDataSet.qryWinnersbyEventDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As TEMSDataSet.qryWinnersbyEventDataTable = New TEMSDataSet.qryWinnersbyEventDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
End Class
