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
Public Class xtblEventListTableAdapter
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
        tableMapping.DataSetTable = "xtblEventList"
        tableMapping.ColumnMappings.Add("xEventListID", "xEventListID")
        tableMapping.ColumnMappings.Add("EventNo", "EventNo")
        tableMapping.ColumnMappings.Add("EventName", "EventName")
        tableMapping.ColumnMappings.Add("EventIdentifier", "EventIdentifier")
        tableMapping.ColumnMappings.Add("SponsorID", "SponsorID")
        tableMapping.ColumnMappings.Add("DrawString", "DrawString")
        tableMapping.ColumnMappings.Add("CompetitionID", "CompetitionID")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.Connection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM `xtblEventList` WHERE ((`xEventListID` = @Original_xEventListID) AND "& _ 
            "((@IsNull_EventNo = 1 AND `EventNo` IS NULL) OR (`EventNo` = @Original_EventNo)"& _ 
            ") AND ((@IsNull_EventName = 1 AND `EventName` IS NULL) OR (`EventName` = @Origin"& _ 
            "al_EventName)) AND ((@IsNull_EventIdentifier = 1 AND `EventIdentifier` IS NULL)"& _ 
            " OR (`EventIdentifier` = @Original_EventIdentifier)) AND ((@IsNull_SponsorID = 1"& _ 
            " AND `SponsorID` IS NULL) OR (`SponsorID` = @Original_SponsorID)) AND ((@IsNull_"& _ 
            "DrawString = 1 AND `DrawString` IS NULL) OR (`DrawString` = @Original_DrawString"& _ 
            ")) AND ((@IsNull_CompetitionID = 1 AND `CompetitionID` IS NULL) OR (`Competitio"& _ 
            "nID` = @Original_CompetitionID)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Dim param As Global.MySql.Data.MySqlClient.MySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_xEventListID"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "xEventListID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_EventNo"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "EventNo"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_EventNo"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "EventNo"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_EventName"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "EventName"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_EventName"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EventName"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_EventIdentifier"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "EventIdentifier"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_EventIdentifier"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EventIdentifier"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_SponsorID"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "SponsorID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_SponsorID"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "SponsorID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_DrawString"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "DrawString"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_DrawString"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "DrawString"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_CompetitionID"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "CompetitionID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_CompetitionID"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "CompetitionID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        Me._adapter.InsertCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO `xtblEventList` (`EventNo`, `EventName`, `EventIdentifier`, `SponsorI"& _ 
            "D`, `DrawString`, `CompetitionID`) VALUES (@EventNo, @EventName, @EventIdentifie"& _ 
            "r, @SponsorID, @DrawString, @CompetitionID)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@EventNo"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "EventNo"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@EventName"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EventName"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@EventIdentifier"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EventIdentifier"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@SponsorID"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "SponsorID"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@DrawString"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "DrawString"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@CompetitionID"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "CompetitionID"
        Me._adapter.InsertCommand.Parameters.Add(param)
        Me._adapter.UpdateCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.Connection
        Me._adapter.UpdateCommand.CommandText = "UPDATE `xtblEventList` SET `EventNo` = @EventNo, `EventName` = @EventName, `EventI"& _ 
            "dentifier` = @EventIdentifier, `SponsorID` = @SponsorID, `DrawString` = @DrawSt"& _ 
            "ring, `CompetitionID` = @CompetitionID WHERE ((`xEventListID` = @Original_xEvent"& _ 
            "ListID) AND ((@IsNull_EventNo = 1 AND `EventNo` IS NULL) OR (`EventNo` = @Origin"& _ 
            "al_EventNo)) AND ((@IsNull_EventName = 1 AND `EventName` IS NULL) OR (`EventName"& _ 
            "` = @Original_EventName)) AND ((@IsNull_EventIdentifier = 1 AND `EventIdentifier"& _ 
            "` IS NULL) OR (`EventIdentifier` = @Original_EventIdentifier)) AND ((@IsNull_Spo"& _ 
            "nsorID = 1 AND `SponsorID` IS NULL) OR (`SponsorID` = @Original_SponsorID)) AND "& _ 
            "((@IsNull_DrawString = 1 AND `DrawString` IS NULL) OR (`DrawString` = @Original_"& _ 
            "DrawString)) AND ((@IsNull_CompetitionID = 1 AND `CompetitionID` IS NULL) OR (`C"& _ 
            "ompetitionID` = @Original_CompetitionID)))"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@EventNo"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "EventNo"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@EventName"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EventName"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@EventIdentifier"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EventIdentifier"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@SponsorID"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "SponsorID"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@DrawString"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "DrawString"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@CompetitionID"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "CompetitionID"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_xEventListID"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "xEventListID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_EventNo"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "EventNo"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_EventNo"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "EventNo"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_EventName"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "EventName"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_EventName"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EventName"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_EventIdentifier"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "EventIdentifier"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_EventIdentifier"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EventIdentifier"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_SponsorID"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "SponsorID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_SponsorID"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "SponsorID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_DrawString"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "DrawString"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_DrawString"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "DrawString"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_CompetitionID"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "CompetitionID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_CompetitionID"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "CompetitionID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitConnection()
        Me._connection = New Global.MySql.Data.MySqlClient.MySqlConnection()
        Me._connection.ConnectionString = Global.EvlaZo.SybeVioTableAdapters.My.MySettings.Default.EvlaZoWeb
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.MySql.Data.MySqlClient.MySqlCommand(0) {}
        Me._commandCollection(0) = New Global.MySql.Data.MySqlClient.MySqlCommand()
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = "SELECT `xEventListID`, `EventNo`, `EventName`, `EventIdentifier`, `SponsorID`, `D"& _ 
            "rawString`, `CompetitionID` FROM `xtblEventList`"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Overridable Function Fill(ByVal dataTable As SybeVio.xtblEventListDataTable) As Integer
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
    Public Overloads Overridable Function GetData() As SybeVio.xtblEventListDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As SybeVio.xtblEventListDataTable = New SybeVio.xtblEventListDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataTable As SybeVio.xtblEventListDataTable) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataSet As SybeVio) As Integer
        Return Me.Adapter.Update(dataSet, "xtblEventList")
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
    Public Overloads Overridable Function Delete(ByVal Original_xEventListID As Integer, ByVal Original_EventNo As Global.System.Nullable(Of Integer), ByVal Original_EventName As String, ByVal Original_EventIdentifier As String, ByVal Original_SponsorID As Global.System.Nullable(Of Integer), ByVal Original_DrawString As String, ByVal Original_CompetitionID As Global.System.Nullable(Of Integer)) As Integer
        Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_xEventListID,Integer)
        If (Original_EventNo.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_EventNo.Value,Integer)
        Else
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        End If
        If (Original_EventName Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_EventName,String)
        End If
        If (Original_EventIdentifier Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_EventIdentifier,String)
        End If
        If (Original_SponsorID.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_SponsorID.Value,Integer)
        Else
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        If (Original_DrawString Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_DrawString,String)
        End If
        If (Original_CompetitionID.HasValue = true) Then
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_CompetitionID.Value,Integer)
        Else
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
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
    Public Overloads Overridable Function Insert(ByVal EventNo As Global.System.Nullable(Of Integer), ByVal EventName As String, ByVal EventIdentifier As String, ByVal SponsorID As Global.System.Nullable(Of Integer), ByVal DrawString As String, ByVal CompetitionID As Global.System.Nullable(Of Integer)) As Integer
        If (EventNo.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(EventNo.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (EventName Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(EventName,String)
        End If
        If (EventIdentifier Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(EventIdentifier,String)
        End If
        If (SponsorID.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(SponsorID.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (DrawString Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(DrawString,String)
        End If
        If (CompetitionID.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(CompetitionID.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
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
    Public Overloads Overridable Function Update(ByVal EventNo As Global.System.Nullable(Of Integer), ByVal EventName As String, ByVal EventIdentifier As String, ByVal SponsorID As Global.System.Nullable(Of Integer), ByVal DrawString As String, ByVal CompetitionID As Global.System.Nullable(Of Integer), ByVal Original_xEventListID As Integer, ByVal Original_EventNo As Global.System.Nullable(Of Integer), ByVal Original_EventName As String, ByVal Original_EventIdentifier As String, ByVal Original_SponsorID As Global.System.Nullable(Of Integer), ByVal Original_DrawString As String, ByVal Original_CompetitionID As Global.System.Nullable(Of Integer)) As Integer
        If (EventNo.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(EventNo.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (EventName Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(EventName,String)
        End If
        If (EventIdentifier Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(EventIdentifier,String)
        End If
        If (SponsorID.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(SponsorID.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (DrawString Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(DrawString,String)
        End If
        If (CompetitionID.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(CompetitionID.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_xEventListID,Integer)
        If (Original_EventNo.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_EventNo.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        If (Original_EventName Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_EventName,String)
        End If
        If (Original_EventIdentifier Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_EventIdentifier,String)
        End If
        If (Original_SponsorID.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_SponsorID.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
        End If
        If (Original_DrawString Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_DrawString,String)
        End If
        If (Original_CompetitionID.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_CompetitionID.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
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
