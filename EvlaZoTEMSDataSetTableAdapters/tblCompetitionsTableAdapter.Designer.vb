
'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public Class tblCompetitionsTableAdapter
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
        tableMapping.DataSetTable = "tblCompetitions"
        tableMapping.ColumnMappings.Add("ID", "ID")
        tableMapping.ColumnMappings.Add("competition", "competition")
        tableMapping.ColumnMappings.Add("competitiondate", "competitiondate")
        tableMapping.ColumnMappings.Add("CompetitionYear", "CompetitionYear")
        tableMapping.ColumnMappings.Add("StartTime", "StartTime")
        tableMapping.ColumnMappings.Add("TimeBetween", "TimeBetween")
        tableMapping.ColumnMappings.Add("ScheduleCreated", "ScheduleCreated")
        tableMapping.ColumnMappings.Add("WebID", "WebID")
        tableMapping.ColumnMappings.Add("CompImage", "CompImage")
        tableMapping.ColumnMappings.Add("BROEEvents", "BROEEvents")
        tableMapping.ColumnMappings.Add("BROECrews", "BROECrews")
        tableMapping.ColumnMappings.Add("BROECompetitors", "BROECompetitors")
        tableMapping.ColumnMappings.Add("BROEContact", "BROEContact")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.Connection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM `tblCompetitions` WHERE ((`ID` = @p1) AND ((@p2 = 1 AND `competition` "& _ 
            "IS NULL) OR (`competition` = @p3)) AND ((@p4 = 1 AND `competitiondate` IS NULL) "& _ 
            "OR (`competitiondate` = @p5)) AND ((@p6 = 1 AND `CompetitionYear` IS NULL) OR (`"& _ 
            "CompetitionYear` = @p7)) AND ((@p8 = 1 AND `ScheduleCreated` IS NULL) OR (`Sched"& _ 
            "uleCreated` = @p9)) AND ((@p10 = 1 AND `StartTime` IS NULL) OR (`StartTime` = @p"& _ 
            "11)) AND ((@p12 = 1 AND `TimeBetween` IS NULL) OR (`TimeBetween` = @p13)) AND (("& _ 
            "@p14 = 1 AND `WebID` IS NULL) OR (`WebID` = @p15)) AND ((@p16 = 1 AND `BROEEvent"& _ 
            "s` IS NULL) OR (`BROEEvents` = @p17)) AND ((@p18 = 1 AND `BROECrews` IS NULL) OR"& _ 
            " (`BROECrews` = @p19)) AND ((@p20 = 1 AND `BROECompetitors` IS NULL) OR (`BROECo"& _ 
            "mpetitors` = @p21)) AND ((@p22 = 1 AND `BROEContact` IS NULL) OR (`BROEContact` "& _ 
            "= @p23)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Dim param As Global.MySql.Data.MySqlClient.MySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p1"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "ID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p2"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "competition"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p3"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "competition"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p4"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "competitiondate"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p5"
        param.DbType = Global.System.Data.DbType.DateTime
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.DateTime
        param.IsNullable = true
        param.SourceColumn = "competitiondate"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p6"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "CompetitionYear"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p7"
        param.DbType = Global.System.Data.DbType.Int16
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int16
        param.IsNullable = true
        param.SourceColumn = "CompetitionYear"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p8"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "ScheduleCreated"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p9"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "ScheduleCreated"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p10"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "StartTime"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p11"
        param.DbType = Global.System.Data.DbType.Time
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Time
        param.IsNullable = true
        param.SourceColumn = "StartTime"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p12"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "TimeBetween"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p13"
        param.DbType = Global.System.Data.DbType.Time
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Time
        param.IsNullable = true
        param.SourceColumn = "TimeBetween"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p14"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "WebID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p15"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "WebID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p16"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "BROEEvents"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p17"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BROEEvents"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p18"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "BROECrews"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p19"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BROECrews"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p20"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "BROECompetitors"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p21"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BROECompetitors"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p22"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "BROEContact"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p23"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BROEContact"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        Me._adapter.InsertCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO `tblCompetitions` (`competition`, `competitiondate`, `CompetitionYear"& _ 
            "`, `ScheduleCreated`, `StartTime`, `TimeBetween`, `WebID`, `CompImage`, `BROEEve"& _ 
            "nts`, `BROECrews`, `BROECompetitors`, `BROEContact`) VALUES (@p1, @p2, @p3, @p4,"& _ 
            " @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p1"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "competition"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p2"
        param.DbType = Global.System.Data.DbType.DateTime
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.DateTime
        param.IsNullable = true
        param.SourceColumn = "competitiondate"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p3"
        param.DbType = Global.System.Data.DbType.Int16
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int16
        param.IsNullable = true
        param.SourceColumn = "CompetitionYear"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p4"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "ScheduleCreated"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p5"
        param.DbType = Global.System.Data.DbType.Time
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Time
        param.IsNullable = true
        param.SourceColumn = "StartTime"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p6"
        param.DbType = Global.System.Data.DbType.Time
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Time
        param.IsNullable = true
        param.SourceColumn = "TimeBetween"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p7"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "WebID"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p8"
        param.DbType = Global.System.Data.DbType.Object
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Blob
        param.IsNullable = true
        param.SourceColumn = "CompImage"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p9"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BROEEvents"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p10"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BROECrews"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p11"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BROECompetitors"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p12"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BROEContact"
        Me._adapter.InsertCommand.Parameters.Add(param)
        Me._adapter.UpdateCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.Connection
        Me._adapter.UpdateCommand.CommandText = "UPDATE `tblCompetitions` SET `competition` = @p1, `competitiondate` = @p2, `Compe"& _ 
            "titionYear` = @p3, `ScheduleCreated` = @p4, `StartTime` = @p5, `TimeBetween` = @"& _ 
            "p6, `WebID` = @p7, `CompImage` = @p8, `BROEEvents` = @p9, `BROECrews` = @p10, `B"& _ 
            "ROECompetitors` = @p11, `BROEContact` = @p12 WHERE ((`ID` = @p13) AND ((@p14 = "& _ 
            "1 AND `competition` IS NULL) OR (`competition` = @p15)) AND ((@p16 = 1 AND `comp"& _ 
            "etitiondate` IS NULL) OR (`competitiondate` = @p17)) AND ((@p18 = 1 AND `Competi"& _ 
            "tionYear` IS NULL) OR (`CompetitionYear` = @p19)) AND ((@p20 = 1 AND `ScheduleCr"& _ 
            "eated` IS NULL) OR (`ScheduleCreated` = @p21)) AND ((@p22 = 1 AND `StartTime` IS"& _ 
            " NULL) OR (`StartTime` = @p23)) AND ((@p24 = 1 AND `TimeBetween` IS NULL) OR (`T"& _ 
            "imeBetween` = @p25)) AND ((@p26 = 1 AND `WebID` IS NULL) OR (`WebID` = @p27)) AN"& _ 
            "D ((@p28 = 1 AND `BROEEvents` IS NULL) OR (`BROEEvents` = @p29)) AND ((@p30 = 1 "& _ 
            "AND `BROECrews` IS NULL) OR (`BROECrews` = @p31)) AND ((@p32 = 1 AND `BROECompet"& _ 
            "itors` IS NULL) OR (`BROECompetitors` = @p33)) AND ((@p34 = 1 AND `BROEContact` "& _ 
            "IS NULL) OR (`BROEContact` = @p35)))"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p1"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "competition"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p2"
        param.DbType = Global.System.Data.DbType.DateTime
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.DateTime
        param.IsNullable = true
        param.SourceColumn = "competitiondate"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p3"
        param.DbType = Global.System.Data.DbType.Int16
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int16
        param.IsNullable = true
        param.SourceColumn = "CompetitionYear"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p4"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "ScheduleCreated"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p5"
        param.DbType = Global.System.Data.DbType.Time
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Time
        param.IsNullable = true
        param.SourceColumn = "StartTime"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p6"
        param.DbType = Global.System.Data.DbType.Time
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Time
        param.IsNullable = true
        param.SourceColumn = "TimeBetween"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p7"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "WebID"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p8"
        param.DbType = Global.System.Data.DbType.Object
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.MediumBlob
        param.IsNullable = true
        param.SourceColumn = "CompImage"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p9"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BROEEvents"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p10"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BROECrews"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p11"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BROECompetitors"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p12"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BROEContact"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p13"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "ID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p14"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "competition"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p15"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "competition"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p16"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "competitiondate"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p17"
        param.DbType = Global.System.Data.DbType.DateTime
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.DateTime
        param.IsNullable = true
        param.SourceColumn = "competitiondate"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p18"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "CompetitionYear"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p19"
        param.DbType = Global.System.Data.DbType.Int16
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int16
        param.IsNullable = true
        param.SourceColumn = "CompetitionYear"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p20"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "ScheduleCreated"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p21"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "ScheduleCreated"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p22"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "StartTime"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p23"
        param.DbType = Global.System.Data.DbType.Time
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Time
        param.IsNullable = true
        param.SourceColumn = "StartTime"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p24"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "TimeBetween"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p25"
        param.DbType = Global.System.Data.DbType.Time
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Time
        param.IsNullable = true
        param.SourceColumn = "TimeBetween"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p26"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "WebID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p27"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "WebID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p28"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "BROEEvents"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p29"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BROEEvents"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p30"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "BROECrews"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p31"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BROECrews"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p32"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "BROECompetitors"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p33"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BROECompetitors"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p34"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "BROEContact"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@p35"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BROEContact"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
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
        Me._commandCollection(0).CommandText = "SELECT        ID, competition, competitiondate, CompetitionYear, ScheduleCreate"& _ 
            "d, StartTime, TimeBetween, WebID, CompImage, BROEEvents, BROECrews, BROECompetito"& _ 
            "rs, BROEContact"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tblCompetitions"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Overridable Function Fill(ByVal dataTable As TEMSDataSet.tblCompetitionsDataTable) As Integer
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
    Public Overloads Overridable Function GetData() As TEMSDataSet.tblCompetitionsDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As TEMSDataSet.tblCompetitionsDataTable = New TEMSDataSet.tblCompetitionsDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataTable As TEMSDataSet.tblCompetitionsDataTable) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataSet As TEMSDataSet) As Integer
        Return Me.Adapter.Update(dataSet, "tblCompetitions")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Overloads Overridable Function Delete(ByVal p1 As UInteger, ByVal p3 As String, ByVal p5 As Global.System.Nullable(Of Date), ByVal p7 As Global.System.Nullable(Of Short), ByVal p9 As Global.System.Nullable(Of ULong), ByVal p11 As Global.System.Nullable(Of Date), ByVal p13 As Global.System.Nullable(Of Date), ByVal p15 As Global.System.Nullable(Of Integer), ByVal p17 As String, ByVal p19 As String, ByVal p21 As String, ByVal p23 As String) As Integer
        Me.Adapter.DeleteCommand.Parameters(0).Value = CType(p1,UInteger)
        If (p3 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(p3,String)
        End If
        If (p5.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(p5.Value,Date)
        Else
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (p7.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(p7.Value,Short)
        Else
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (p9.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(p9.Value,ULong)
        Else
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        If (p11.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(p11.Value,Date).TimeOfDay
        Else
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (p13.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(p13.Value,Date).TimeOfDay
        Else
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
        End If
        If (p15.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(p15.Value,Integer)
        Else
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
        End If
        If (p17 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(p17,String)
        End If
        If (p19 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(p19,String)
        End If
        If (p21 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(p21,String)
        End If
        If (p23 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(p23,String)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
        If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Overloads Overridable Function Insert(ByVal p1 As String, ByVal p2 As Global.System.Nullable(Of Date), ByVal p3 As Global.System.Nullable(Of Short), ByVal p4 As Global.System.Nullable(Of ULong), ByVal p5 As Global.System.Nullable(Of Date), ByVal p6 As Global.System.Nullable(Of Date), ByVal p7 As Global.System.Nullable(Of Integer), ByVal p8 As Object, ByVal p9 As String, ByVal p10 As String, ByVal p11 As String, ByVal p12 As String) As Integer
        If (p1 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(p1,String)
        End If
        If (p2.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(p2.Value,Date)
        Else
            Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (p3.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(p3.Value,Short)
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (p4.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(p4.Value,ULong)
        Else
            Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (p5.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(p5.Value,Date).TimeOfDay
        Else
            Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (p6.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(p6.Value,Date).TimeOfDay
        Else
            Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (p7.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(p7.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (p8 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(p8,Object)
        End If
        If (p9 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(p9,String)
        End If
        If (p10 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(p10,String)
        End If
        If (p11 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(p11,String)
        End If
        If (p12 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(p12,String)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
        If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Overridable Function Update(ByVal p1 As String, ByVal p2 As Global.System.Nullable(Of Date), ByVal p3 As Global.System.Nullable(Of Short), ByVal p4 As Global.System.Nullable(Of ULong), ByVal p5 As Global.System.Nullable(Of Date), ByVal p6 As Global.System.Nullable(Of Date), ByVal p7 As Global.System.Nullable(Of Integer), ByVal p8 As Object, ByVal p9 As String, ByVal p10 As String, ByVal p11 As String, ByVal p12 As String, ByVal p13 As UInteger, ByVal p15 As String, ByVal p17 As Global.System.Nullable(Of Date), ByVal p19 As Global.System.Nullable(Of Short), ByVal p21 As Global.System.Nullable(Of ULong), ByVal p23 As Global.System.Nullable(Of Date), ByVal p25 As Global.System.Nullable(Of Date), ByVal p27 As Global.System.Nullable(Of Integer), ByVal p29 As String, ByVal p31 As String, ByVal p33 As String, ByVal p35 As String) As Integer
        If (p1 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(p1,String)
        End If
        If (p2.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(p2.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (p3.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(p3.Value,Short)
        Else
            Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (p4.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(p4.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (p5.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(p5.Value,Date).TimeOfDay
        Else
            Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (p6.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(p6.Value,Date).TimeOfDay
        Else
            Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (p7.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(p7.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        End If
        If (p8 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(p8,Object)
        End If
        If (p9 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(p9,String)
        End If
        If (p10 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(p10,String)
        End If
        If (p11 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(p11,String)
        End If
        If (p12 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(p12,String)
        End If
        Me.Adapter.UpdateCommand.Parameters(12).Value = CType(p13,UInteger)
        If (p15 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(p15,String)
        End If
        If (p17.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(p17.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
        End If
        If (p19.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(p19.Value,Short)
        Else
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
        End If
        If (p21.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(p21.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
        End If
        If (p23.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(p23.Value,Date).TimeOfDay
        Else
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
        End If
        If (p25.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(p25.Value,Date).TimeOfDay
        Else
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
        End If
        If (p27.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(p27.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
        End If
        If (p29 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(p29,String)
        End If
        If (p31 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(p31,String)
        End If
        If (p33 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(p33,String)
        End If
        If (p35 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(p35,String)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
        If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.UpdateCommand.Connection.Close
            End If
        End Try
    End Function
End Class
