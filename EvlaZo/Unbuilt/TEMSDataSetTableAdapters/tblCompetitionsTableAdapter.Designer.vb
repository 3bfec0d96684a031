Option Strict Off
Option Explicit On

Namespace TEMSDataSetTableAdapters
    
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
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `tblCompetitions` WHERE ((`ID` = @Original_ID) AND ((@IsNull_competit"& _ 
                "ion = 1 AND `competition` IS NULL) OR (`competition` = @Original_competition)) A"& _ 
                "ND ((@IsNull_competitiondate = 1 AND `competitiondate` IS NULL) OR (`competitiond"& _ 
                "ate` = @Original_competitiondate)) AND ((@IsNull_CompetitionYear = 1 AND `Competi"& _ 
                "tionYear` IS NULL) OR (`CompetitionYear` = @Original_CompetitionYear)) AND ((@Is"& _ 
                "Null_ScheduleCreated = 1 AND `ScheduleCreated` IS NULL) OR (`ScheduleCreated` = "& _ 
                "@Original_ScheduleCreated)) AND ((@IsNull_StartTime = 1 AND `StartTime` IS NULL)"& _ 
                " OR (`StartTime` = @Original_StartTime)) AND ((@IsNull_TimeBetween = 1 AND `Time"& _ 
                "Between` IS NULL) OR (`TimeBetween` = @Original_TimeBetween)) AND ((@IsNull_WebID"& _ 
                " = 1 AND `WebID` IS NULL) OR (`WebID` = @Original_WebID)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.MySql.Data.MySqlClient.MySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_ID"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = CType(503,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "ID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_competition"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = CType(3,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "competition"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_competition"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = CType(253,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "competition"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_competitiondate"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = CType(3,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "competitiondate"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_competitiondate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = CType(12,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "competitiondate"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CompetitionYear"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = CType(3,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "CompetitionYear"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CompetitionYear"
            param.DbType = Global.System.Data.DbType.Int16
            param.MySqlDbType = CType(2,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "CompetitionYear"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_ScheduleCreated"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = CType(3,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "ScheduleCreated"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_ScheduleCreated"
            param.DbType = Global.System.Data.DbType.UInt64
            param.MySqlDbType = CType(16,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "ScheduleCreated"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_StartTime"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = CType(3,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "StartTime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_StartTime"
            param.DbType = Global.System.Data.DbType.Time
            param.MySqlDbType = CType(11,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "StartTime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_TimeBetween"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = CType(3,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "TimeBetween"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_TimeBetween"
            param.DbType = Global.System.Data.DbType.Time
            param.MySqlDbType = CType(11,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "TimeBetween"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_WebID"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = CType(3,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "WebID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_WebID"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = CType(3,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "WebID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `tblCompetitions` (`competition`, `competitiondate`, `CompetitionYear"& _ 
                "`, `ScheduleCreated`, `StartTime`, `TimeBetween`, `WebID`) VALUES (@competition,"& _ 
                " @competitiondate, @CompetitionYear, @ScheduleCreated, @StartTime, @TimeBetween,"& _ 
                " @WebID)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@competition"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = CType(253,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "competition"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@competitiondate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = CType(12,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "competitiondate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CompetitionYear"
            param.DbType = Global.System.Data.DbType.Int16
            param.MySqlDbType = CType(2,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "CompetitionYear"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ScheduleCreated"
            param.DbType = Global.System.Data.DbType.UInt64
            param.MySqlDbType = CType(16,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "ScheduleCreated"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@StartTime"
            param.DbType = Global.System.Data.DbType.Time
            param.MySqlDbType = CType(11,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "StartTime"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@TimeBetween"
            param.DbType = Global.System.Data.DbType.Time
            param.MySqlDbType = CType(11,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "TimeBetween"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@WebID"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = CType(3,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "WebID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `tblCompetitions` SET `competition` = @competition, `competitiondate` = @co"& _ 
                "mpetitiondate, `CompetitionYear` = @CompetitionYear, `ScheduleCreated` = @Schedu"& _ 
                "leCreated, `StartTime` = @StartTime, `TimeBetween` = @TimeBetween, `WebID` = @Web"& _ 
                "ID WHERE ((`ID` = @Original_ID) AND ((@IsNull_competition = 1 AND `competition` "& _ 
                "IS NULL) OR (`competition` = @Original_competition)) AND ((@IsNull_competitiondat"& _ 
                "e = 1 AND `competitiondate` IS NULL) OR (`competitiondate` = @Original_competitio"& _ 
                "ndate)) AND ((@IsNull_CompetitionYear = 1 AND `CompetitionYear` IS NULL) OR (`Com"& _ 
                "petitionYear` = @Original_CompetitionYear)) AND ((@IsNull_ScheduleCreated = 1 AND"& _ 
                " `ScheduleCreated` IS NULL) OR (`ScheduleCreated` = @Original_ScheduleCreated)) "& _ 
                "AND ((@IsNull_StartTime = 1 AND `StartTime` IS NULL) OR (`StartTime` = @Original_"& _ 
                "StartTime)) AND ((@IsNull_TimeBetween = 1 AND `TimeBetween` IS NULL) OR (`TimeBe"& _ 
                "tween` = @Original_TimeBetween)) AND ((@IsNull_WebID = 1 AND `WebID` IS NULL) OR "& _ 
                "(`WebID` = @Original_WebID)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@competition"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = CType(253,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "competition"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@competitiondate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = CType(12,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "competitiondate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CompetitionYear"
            param.DbType = Global.System.Data.DbType.Int16
            param.MySqlDbType = CType(2,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "CompetitionYear"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ScheduleCreated"
            param.DbType = Global.System.Data.DbType.UInt64
            param.MySqlDbType = CType(16,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "ScheduleCreated"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@StartTime"
            param.DbType = Global.System.Data.DbType.Time
            param.MySqlDbType = CType(11,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "StartTime"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@TimeBetween"
            param.DbType = Global.System.Data.DbType.Time
            param.MySqlDbType = CType(11,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "TimeBetween"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@WebID"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = CType(3,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "WebID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_ID"
            param.DbType = Global.System.Data.DbType.UInt32
            param.MySqlDbType = CType(503,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "ID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_competition"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = CType(3,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "competition"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_competition"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = CType(253,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "competition"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_competitiondate"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = CType(3,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "competitiondate"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_competitiondate"
            param.DbType = Global.System.Data.DbType.DateTime
            param.MySqlDbType = CType(12,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "competitiondate"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CompetitionYear"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = CType(3,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "CompetitionYear"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CompetitionYear"
            param.DbType = Global.System.Data.DbType.Int16
            param.MySqlDbType = CType(2,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "CompetitionYear"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_ScheduleCreated"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = CType(3,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "ScheduleCreated"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_ScheduleCreated"
            param.DbType = Global.System.Data.DbType.UInt64
            param.MySqlDbType = CType(16,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "ScheduleCreated"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_StartTime"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = CType(3,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "StartTime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_StartTime"
            param.DbType = Global.System.Data.DbType.Time
            param.MySqlDbType = CType(11,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "StartTime"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_TimeBetween"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = CType(3,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "TimeBetween"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_TimeBetween"
            param.DbType = Global.System.Data.DbType.Time
            param.MySqlDbType = CType(11,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "TimeBetween"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_WebID"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = CType(3,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "WebID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_WebID"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = CType(3,Global.MySql.Data.MySqlClient.MySqlDbType)
            param.IsNullable = true
            param.SourceColumn = "WebID"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.MySql.Data.MySqlClient.MySqlConnection()
            Me._connection.ConnectionString = Global.EvlaZo.My.MySettings.Default.EvlaZoConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.MySql.Data.MySqlClient.MySqlCommand(0) {}
            Me._commandCollection(0) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        ID, competition, competitiondate, CompetitionYear, ScheduleCreated"& _ 
                ", StartTime, TimeBetween, WebID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      "& _ 
                "      tblCompetitions"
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
        Public Overloads Overridable Function Delete(ByVal Original_ID As UInteger, ByVal Original_competition As String, ByVal Original_competitiondate As Global.System.Nullable(Of Date), ByVal Original_CompetitionYear As Global.System.Nullable(Of Short), ByVal Original_ScheduleCreated As Global.System.Nullable(Of ULong), ByVal Original_StartTime As Global.System.Nullable(Of Date), ByVal Original_TimeBetween As Global.System.Nullable(Of Date), ByVal Original_WebID As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ID,UInteger)
            If (Original_competition Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_competition,String)
            End If
            If (Original_competitiondate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_competitiondate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_CompetitionYear.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_CompetitionYear.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_ScheduleCreated.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_ScheduleCreated.Value,ULong)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_StartTime.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_StartTime.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_TimeBetween.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_TimeBetween.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Original_WebID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_WebID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Insert(ByVal competition As String, ByVal competitiondate As Global.System.Nullable(Of Date), ByVal CompetitionYear As Global.System.Nullable(Of Short), ByVal ScheduleCreated As Global.System.Nullable(Of ULong), ByVal StartTime As Global.System.Nullable(Of Date), ByVal TimeBetween As Global.System.Nullable(Of Date), ByVal WebID As Global.System.Nullable(Of Integer)) As Integer
            If (competition Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(competition,String)
            End If
            If (competitiondate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(competitiondate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (CompetitionYear.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(CompetitionYear.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (ScheduleCreated.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ScheduleCreated.Value,ULong)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (StartTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(StartTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (TimeBetween.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(TimeBetween.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (WebID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(WebID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal competition As String, ByVal competitiondate As Global.System.Nullable(Of Date), ByVal CompetitionYear As Global.System.Nullable(Of Short), ByVal ScheduleCreated As Global.System.Nullable(Of ULong), ByVal StartTime As Global.System.Nullable(Of Date), ByVal TimeBetween As Global.System.Nullable(Of Date), ByVal WebID As Global.System.Nullable(Of Integer), ByVal Original_ID As UInteger, ByVal Original_competition As String, ByVal Original_competitiondate As Global.System.Nullable(Of Date), ByVal Original_CompetitionYear As Global.System.Nullable(Of Short), ByVal Original_ScheduleCreated As Global.System.Nullable(Of ULong), ByVal Original_StartTime As Global.System.Nullable(Of Date), ByVal Original_TimeBetween As Global.System.Nullable(Of Date), ByVal Original_WebID As Global.System.Nullable(Of Integer)) As Integer
            If (competition Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(competition,String)
            End If
            If (competitiondate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(competitiondate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (CompetitionYear.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(CompetitionYear.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (ScheduleCreated.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ScheduleCreated.Value,ULong)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (StartTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(StartTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (TimeBetween.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(TimeBetween.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (WebID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(WebID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_ID,UInteger)
            If (Original_competition Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_competition,String)
            End If
            If (Original_competitiondate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_competitiondate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Original_CompetitionYear.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_CompetitionYear.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Original_ScheduleCreated.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_ScheduleCreated.Value,ULong)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Original_StartTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_StartTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Original_TimeBetween.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_TimeBetween.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Original_WebID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_WebID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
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
    
End Namespace
