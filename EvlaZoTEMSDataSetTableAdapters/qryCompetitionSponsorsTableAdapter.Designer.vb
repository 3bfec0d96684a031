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
Public Class qryCompetitionSponsorsTableAdapter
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
        tableMapping.DataSetTable = "qryCompetitionSponsors"
        tableMapping.ColumnMappings.Add("CompetitionID", "CompetitionID")
        tableMapping.ColumnMappings.Add("SponsorIDCS", "SponsorIDCS")
        tableMapping.ColumnMappings.Add("SponsorName", "SponsorName")
        tableMapping.ColumnMappings.Add("SponsorPhoneNo", "SponsorPhoneNo")
        tableMapping.ColumnMappings.Add("SponsorLink", "SponsorLink")
        tableMapping.ColumnMappings.Add("SponsorImage", "SponsorImage")
        tableMapping.ColumnMappings.Add("SponsorNote", "SponsorNote")
        tableMapping.ColumnMappings.Add("CompetitionYear", "CompetitionYear")
        tableMapping.ColumnMappings.Add("CompetitionDate", "CompetitionDate")
        tableMapping.ColumnMappings.Add("SponsorID", "SponsorID")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.UpdateCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.Connection
        Me._adapter.UpdateCommand.CommandText = "UPDATE       tblSponsors"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                SponsorName = @SponsorName, SponsorPhoneNo = @Sponso"& _ 
            "rPhoneNo, SponsorLink = @SponsorLink, SponsorImage = @SponsorImage, SponsorNote ="& _ 
            " @SponsorNote, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CompetitionYear = @CompetitionYear"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (SponsorID = @Original_SponsorID)"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Dim param As Global.MySql.Data.MySqlClient.MySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@SponsorName"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.Size = 50
        param.IsNullable = true
        param.SourceColumn = "SponsorName"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        Dim param1 As Global.MySql.Data.MySqlClient.MySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param1.ParameterName = "@SponsorPhoneNo"
        param1.DbType = Global.System.Data.DbType.[String]
        param1.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param1.Size = 45
        param1.IsNullable = true
        param1.SourceColumn = "SponsorPhoneNo"
        Me._adapter.UpdateCommand.Parameters.Add(param1)
        Dim param2 As Global.MySql.Data.MySqlClient.MySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param2.ParameterName = "@SponsorLink"
        param2.DbType = Global.System.Data.DbType.[String]
        param2.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param2.Size = 45
        param2.IsNullable = true
        param2.SourceColumn = "SponsorLink"
        Me._adapter.UpdateCommand.Parameters.Add(param2)
        Dim param3 As Global.MySql.Data.MySqlClient.MySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param3.ParameterName = "@SponsorImage"
        param3.DbType = Global.System.Data.DbType.Binary
        param3.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.MediumBlob
        param3.Size = 2147483647
        param3.IsNullable = true
        param3.SourceColumn = "SponsorImage"
        Me._adapter.UpdateCommand.Parameters.Add(param3)
        Dim param4 As Global.MySql.Data.MySqlClient.MySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param4.ParameterName = "@SponsorNote"
        param4.DbType = Global.System.Data.DbType.[String]
        param4.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param4.Size = 255
        param4.IsNullable = true
        param4.SourceColumn = "SponsorNote"
        Me._adapter.UpdateCommand.Parameters.Add(param4)
        Dim param5 As Global.MySql.Data.MySqlClient.MySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param5.ParameterName = "@CompetitionYear"
        param5.DbType = Global.System.Data.DbType.Int16
        param5.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int16
        param5.IsNullable = true
        param5.SourceColumn = "CompetitionYear"
        Me._adapter.UpdateCommand.Parameters.Add(param5)
        Dim param6 As Global.MySql.Data.MySqlClient.MySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param6.ParameterName = "@Original_SponsorID"
        param6.DbType = Global.System.Data.DbType.Int32
        param6.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param6.IsNullable = true
        param6.SourceColumn = "SponsorID"
        param6.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param6)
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
        Me._commandCollection(0).CommandText = "SELECT        CompetitionID, SponsorIDCS, SponsorName, SponsorPhoneNo, SponsorLink, S"& _ 
            "ponsorImage, SponsorNote, CompetitionYear, CompetitionDate, SponsorID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            qryCompetitionSponsors"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Overridable Function Fill(ByVal dataTable As TEMSDataSet.qryCompetitionSponsorsDataTable) As Integer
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
    Public Overloads Overridable Function GetData() As TEMSDataSet.qryCompetitionSponsorsDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As TEMSDataSet.qryCompetitionSponsorsDataTable = New TEMSDataSet.qryCompetitionSponsorsDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataTable As TEMSDataSet.qryCompetitionSponsorsDataTable) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataSet As TEMSDataSet) As Integer
        Return Me.Adapter.Update(dataSet, "qryCompetitionSponsors")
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
End Class
