Namespace TEMSDataSetTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tblCrewListTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As MySql.Data.MySqlClient.MySqlDataAdapter
        
        Private _connection As MySql.Data.MySqlClient.MySqlConnection
        
        Private _transaction As MySql.Data.MySqlClient.MySqlTransaction
        
        Private _commandCollection() As MySql.Data.MySqlClient.MySqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As MySql.Data.MySqlClient.MySqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As MySql.Data.MySqlClient.MySqlConnection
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
                        CType(Me.CommandCollection(i),MySql.Data.MySqlClient.MySqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As MySql.Data.MySqlClient.MySqlTransaction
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As MySql.Data.MySqlClient.MySqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New MySql.Data.MySqlClient.MySqlDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblCrewList"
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
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `tblCrewList` WHERE (((@IsNull_crewrnd = 1 AND `crewrnd` IS NULL) OR ("& _ 
                "`crewrnd` = @Original_crewrnd)) AND (`CrewListID` = @Original_CrewListID) AND (("& _ 
                "@IsNull_ARACrewIDCL = 1 AND `ARACrewIDCL` IS NULL) OR (`ARACrewIDCL` = @Original_"& _ 
                "ARACrewIDCL)) AND ((@IsNull_ARACrewName = 1 AND `ARACrewName` IS NULL) OR (`ARACr"& _ 
                "ewName` = @Original_ARACrewName)) AND ((@IsNull_CompetitionID = 1 AND `Competitio"& _ 
                "nID` IS NULL) OR (`CompetitionID` = @Original_CompetitionID)) AND ((@IsNull_Event"& _ 
                "Identifier = 1 AND `EventIdentifier` IS NULL) OR (`EventIdentifier` = @Original_E"& _ 
                "ventIdentifier)) AND ((@IsNull_OriginalEventIdentifier = 1 AND `OriginalEventIden"& _ 
                "tifier` IS NULL) OR (`OriginalEventIdentifier` = @Original_OriginalEventIdentifie"& _ 
                "r)) AND ((@IsNull_SubmittingClub = 1 AND `SubmittingClub` IS NULL) OR (`Submittin"& _ 
                "gClub` = @Original_SubmittingClub)) AND ((@IsNull_DateSubmitted = 1 AND `DateSubm"& _ 
                "itted` IS NULL) OR (`DateSubmitted` = @Original_DateSubmitted)) AND ((@IsNull_Pai"& _ 
                "d = 1 AND `Paid` IS NULL) OR (`Paid` = @Original_Paid)) AND ((@IsNull_PaidDate = "& _ 
                "1 AND `PaidDate` IS NULL) OR (`PaidDate` = @Original_PaidDate)) AND ((@IsNull_Wit"& _ 
                "hdrawn = 1 AND `Withdrawn` IS NULL) OR (`Withdrawn` = @Original_Withdrawn)) AND ("& _ 
                "(@IsNull_Scratched = 1 AND `Scratched` IS NULL) OR (`Scratched` = @Original_Scrat"& _ 
                "ched)) AND ((@IsNull_OARAAccepted = 1 AND `OARAAccepted` IS NULL) OR (`OARAAccept"& _ 
                "ed` = @Original_OARAAccepted)) AND ((@IsNull_Refunded = 1 AND `Refunded` IS NULL)"& _ 
                " OR (`Refunded` = @Original_Refunded)) AND ((@IsNull_Rejected = 1 AND `Rejected` "& _ 
                "IS NULL) OR (`Rejected` = @Original_Rejected)) AND ((@IsNull_Composite = 1 AND `C"& _ 
                "omposite` IS NULL) OR (`Composite` = @Original_Composite)) AND ((@IsNull_CrewNote"& _ 
                "s = 1 AND `CrewNotes` IS NULL) OR (`CrewNotes` = @Original_CrewNotes)) AND ((@IsN"& _ 
                "ull_Registered = 1 AND `Registered` IS NULL) OR (`Registered` = @Original_Registe"& _ 
                "red)) AND ((@IsNull_CrewStr = 1 AND `CrewStr` IS NULL) OR (`CrewStr` = @Original_"& _ 
                "CrewStr)) AND ((@IsNull_CrewCost = 1 AND `CrewCost` IS NULL) OR (`CrewCost` = @Or"& _ 
                "iginal_CrewCost)) AND ((@IsNull_SAID = 1 AND `SAID` IS NULL) OR (`SAID` = @Origin"& _ 
                "al_SAID)) AND ((@IsNull_EMID = 1 AND `EMID` IS NULL) OR (`EMID` = @Original_EMID)"& _ 
                ") AND ((@IsNull_CrewNo = 1 AND `CrewNo` IS NULL) OR (`CrewNo` = @Original_CrewNo)"& _ 
                "))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As MySql.Data.MySqlClient.MySqlParameter = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_crewrnd"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "crewrnd"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_crewrnd"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "crewrnd"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CrewListID"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CrewListID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_ARACrewIDCL"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "ARACrewIDCL"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_ARACrewIDCL"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "ARACrewIDCL"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_ARACrewName"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "ARACrewName"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_ARACrewName"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "ARACrewName"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CompetitionID"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CompetitionID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CompetitionID"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "CompetitionID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_EventIdentifier"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "EventIdentifier"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_EventIdentifier"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "EventIdentifier"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_OriginalEventIdentifier"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "OriginalEventIdentifier"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_OriginalEventIdentifier"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "OriginalEventIdentifier"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_SubmittingClub"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "SubmittingClub"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_SubmittingClub"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "SubmittingClub"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_DateSubmitted"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "DateSubmitted"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_DateSubmitted"
            param.DbType = System.Data.DbType.[Date]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[Date]
            param.IsNullable = true
            param.SourceColumn = "DateSubmitted"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_Paid"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "Paid"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_Paid"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Paid"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_PaidDate"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "PaidDate"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_PaidDate"
            param.DbType = System.Data.DbType.[Date]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[Date]
            param.IsNullable = true
            param.SourceColumn = "PaidDate"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_Withdrawn"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "Withdrawn"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_Withdrawn"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Withdrawn"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_Scratched"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "Scratched"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_Scratched"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Scratched"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_OARAAccepted"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "OARAAccepted"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_OARAAccepted"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "OARAAccepted"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_Refunded"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "Refunded"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_Refunded"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Refunded"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_Rejected"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "Rejected"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_Rejected"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Rejected"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_Composite"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "Composite"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_Composite"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Composite"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CrewNotes"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CrewNotes"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CrewNotes"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CrewNotes"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_Registered"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "Registered"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_Registered"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Registered"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CrewStr"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CrewStr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CrewStr"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CrewStr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CrewCost"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CrewCost"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CrewCost"
            param.DbType = System.Data.DbType.[Double]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CrewCost"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_SAID"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "SAID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_SAID"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "SAID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_EMID"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "EMID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_EMID"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "EMID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CrewNo"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CrewNo"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CrewNo"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CrewNo"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `tblCrewList` (`crewrnd`, `ARACrewIDCL`, `ARACrewName`, `CompetitionI"& _ 
                "D`, `EventIdentifier`, `OriginalEventIdentifier`, `SubmittingClub`, `DateSubmitte"& _ 
                "d`, `Paid`, `PaidDate`, `Withdrawn`, `Scratched`, `OARAAccepted`, `Refunded`, `Re"& _ 
                "jected`, `Composite`, `CrewNotes`, `Registered`, `CrewStr`, `CrewCost`, `SAID`, `"& _ 
                "EMID`, `CrewNo`) VALUES (@crewrnd, @ARACrewIDCL, @ARACrewName, @CompetitionID, @E"& _ 
                "ventIdentifier, @OriginalEventIdentifier, @SubmittingClub, @DateSubmitted, @Paid,"& _ 
                " @PaidDate, @Withdrawn, @Scratched, @OARAAccepted, @Refunded, @Rejected, @Composi"& _ 
                "te, @CrewNotes, @Registered, @CrewStr, @CrewCost, @SAID, @EMID, @CrewNo)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@crewrnd"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "crewrnd"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ARACrewIDCL"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "ARACrewIDCL"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ARACrewName"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "ARACrewName"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CompetitionID"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "CompetitionID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@EventIdentifier"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "EventIdentifier"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@OriginalEventIdentifier"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "OriginalEventIdentifier"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@SubmittingClub"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "SubmittingClub"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@DateSubmitted"
            param.DbType = System.Data.DbType.[Date]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[Date]
            param.IsNullable = true
            param.SourceColumn = "DateSubmitted"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Paid"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Paid"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PaidDate"
            param.DbType = System.Data.DbType.[Date]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[Date]
            param.IsNullable = true
            param.SourceColumn = "PaidDate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Withdrawn"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Withdrawn"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Scratched"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Scratched"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@OARAAccepted"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "OARAAccepted"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Refunded"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Refunded"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Rejected"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Rejected"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Composite"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Composite"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CrewNotes"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CrewNotes"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Registered"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Registered"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CrewStr"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CrewStr"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CrewCost"
            param.DbType = System.Data.DbType.[Double]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CrewCost"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@SAID"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "SAID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@EMID"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "EMID"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CrewNo"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CrewNo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `tblCrewList` SET `crewrnd` = @crewrnd, `ARACrewIDCL` = @ARACrewIDCL, `ARA"& _ 
                "CrewName` = @ARACrewName, `CompetitionID` = @CompetitionID, `EventIdentifier` = "& _ 
                "@EventIdentifier, `OriginalEventIdentifier` = @OriginalEventIdentifier, `Submitti"& _ 
                "ngClub` = @SubmittingClub, `DateSubmitted` = @DateSubmitted, `Paid` = @Paid, `Pai"& _ 
                "dDate` = @PaidDate, `Withdrawn` = @Withdrawn, `Scratched` = @Scratched, `OARAAcce"& _ 
                "pted` = @OARAAccepted, `Refunded` = @Refunded, `Rejected` = @Rejected, `Composite"& _ 
                "` = @Composite, `CrewNotes` = @CrewNotes, `Registered` = @Registered, `CrewStr` ="& _ 
                " @CrewStr, `CrewCost` = @CrewCost, `SAID` = @SAID, `EMID` = @EMID, `CrewNo` = @Cr"& _ 
                "ewNo WHERE (((@IsNull_crewrnd = 1 AND `crewrnd` IS NULL) OR (`crewrnd` = @Origina"& _ 
                "l_crewrnd)) AND (`CrewListID` = @Original_CrewListID) AND ((@IsNull_ARACrewIDCL ="& _ 
                " 1 AND `ARACrewIDCL` IS NULL) OR (`ARACrewIDCL` = @Original_ARACrewIDCL)) AND ((@"& _ 
                "IsNull_ARACrewName = 1 AND `ARACrewName` IS NULL) OR (`ARACrewName` = @Original_A"& _ 
                "RACrewName)) AND ((@IsNull_CompetitionID = 1 AND `CompetitionID` IS NULL) OR (`Co"& _ 
                "mpetitionID` = @Original_CompetitionID)) AND ((@IsNull_EventIdentifier = 1 AND `E"& _ 
                "ventIdentifier` IS NULL) OR (`EventIdentifier` = @Original_EventIdentifier)) AND "& _ 
                "((@IsNull_OriginalEventIdentifier = 1 AND `OriginalEventIdentifier` IS NULL) OR ("& _ 
                "`OriginalEventIdentifier` = @Original_OriginalEventIdentifier)) AND ((@IsNull_Sub"& _ 
                "mittingClub = 1 AND `SubmittingClub` IS NULL) OR (`SubmittingClub` = @Original_Su"& _ 
                "bmittingClub)) AND ((@IsNull_DateSubmitted = 1 AND `DateSubmitted` IS NULL) OR (`"& _ 
                "DateSubmitted` = @Original_DateSubmitted)) AND ((@IsNull_Paid = 1 AND `Paid` IS "& _ 
                "NULL) OR (`Paid` = @Original_Paid)) AND ((@IsNull_PaidDate = 1 AND `PaidDate` IS"& _ 
                " NULL) OR (`PaidDate` = @Original_PaidDate)) AND ((@IsNull_Withdrawn = 1 AND `Wit"& _ 
                "hdrawn` IS NULL) OR (`Withdrawn` = @Original_Withdrawn)) AND ((@IsNull_Scratched "& _ 
                "= 1 AND `Scratched` IS NULL) OR (`Scratched` = @Original_Scratched)) AND ((@IsNul"& _ 
                "l_OARAAccepted = 1 AND `OARAAccepted` IS NULL) OR (`OARAAccepted` = @Original_OAR"& _ 
                "AAccepted)) AND ((@IsNull_Refunded = 1 AND `Refunded` IS NULL) OR (`Refunded` = "& _ 
                "@Original_Refunded)) AND ((@IsNull_Rejected = 1 AND `Rejected` IS NULL) OR (`Reje"& _ 
                "cted` = @Original_Rejected)) AND ((@IsNull_Composite = 1 AND `Composite` IS NULL)"& _ 
                " OR (`Composite` = @Original_Composite)) AND ((@IsNull_CrewNotes = 1 AND `CrewNot"& _ 
                "es` IS NULL) OR (`CrewNotes` = @Original_CrewNotes)) AND ((@IsNull_Registered = 1"& _ 
                " AND `Registered` IS NULL) OR (`Registered` = @Original_Registered)) AND ((@IsNul"& _ 
                "l_CrewStr = 1 AND `CrewStr` IS NULL) OR (`CrewStr` = @Original_CrewStr)) AND ((@I"& _ 
                "sNull_CrewCost = 1 AND `CrewCost` IS NULL) OR (`CrewCost` = @Original_CrewCost)) "& _ 
                "AND ((@IsNull_SAID = 1 AND `SAID` IS NULL) OR (`SAID` = @Original_SAID)) AND ((@I"& _ 
                "sNull_EMID = 1 AND `EMID` IS NULL) OR (`EMID` = @Original_EMID)) AND ((@IsNull_Cr"& _ 
                "ewNo = 1 AND `CrewNo` IS NULL) OR (`CrewNo` = @Original_CrewNo)))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@crewrnd"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "crewrnd"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ARACrewIDCL"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "ARACrewIDCL"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ARACrewName"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "ARACrewName"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CompetitionID"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "CompetitionID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@EventIdentifier"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "EventIdentifier"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@OriginalEventIdentifier"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "OriginalEventIdentifier"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@SubmittingClub"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "SubmittingClub"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@DateSubmitted"
            param.DbType = System.Data.DbType.[Date]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[Date]
            param.IsNullable = true
            param.SourceColumn = "DateSubmitted"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Paid"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Paid"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@PaidDate"
            param.DbType = System.Data.DbType.[Date]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[Date]
            param.IsNullable = true
            param.SourceColumn = "PaidDate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Withdrawn"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Withdrawn"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Scratched"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Scratched"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@OARAAccepted"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "OARAAccepted"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Refunded"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Refunded"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Rejected"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Rejected"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Composite"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Composite"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CrewNotes"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CrewNotes"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Registered"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Registered"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CrewStr"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CrewStr"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CrewCost"
            param.DbType = System.Data.DbType.[Double]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CrewCost"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@SAID"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "SAID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@EMID"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "EMID"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@CrewNo"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CrewNo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_crewrnd"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "crewrnd"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_crewrnd"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "crewrnd"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CrewListID"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CrewListID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_ARACrewIDCL"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "ARACrewIDCL"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_ARACrewIDCL"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "ARACrewIDCL"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_ARACrewName"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "ARACrewName"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_ARACrewName"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "ARACrewName"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CompetitionID"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CompetitionID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CompetitionID"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = true
            param.SourceColumn = "CompetitionID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_EventIdentifier"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "EventIdentifier"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_EventIdentifier"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "EventIdentifier"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_OriginalEventIdentifier"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "OriginalEventIdentifier"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_OriginalEventIdentifier"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "OriginalEventIdentifier"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_SubmittingClub"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "SubmittingClub"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_SubmittingClub"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "SubmittingClub"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_DateSubmitted"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "DateSubmitted"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_DateSubmitted"
            param.DbType = System.Data.DbType.[Date]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[Date]
            param.IsNullable = true
            param.SourceColumn = "DateSubmitted"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_Paid"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "Paid"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_Paid"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Paid"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_PaidDate"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "PaidDate"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_PaidDate"
            param.DbType = System.Data.DbType.[Date]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[Date]
            param.IsNullable = true
            param.SourceColumn = "PaidDate"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_Withdrawn"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "Withdrawn"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_Withdrawn"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Withdrawn"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_Scratched"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "Scratched"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_Scratched"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Scratched"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_OARAAccepted"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "OARAAccepted"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_OARAAccepted"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "OARAAccepted"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_Refunded"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "Refunded"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_Refunded"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Refunded"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_Rejected"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "Rejected"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_Rejected"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Rejected"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_Composite"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "Composite"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_Composite"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Composite"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CrewNotes"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CrewNotes"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CrewNotes"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CrewNotes"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_Registered"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "Registered"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_Registered"
            param.DbType = System.Data.DbType.UInt64
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Bit
            param.IsNullable = true
            param.SourceColumn = "Registered"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CrewStr"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CrewStr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CrewStr"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "CrewStr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CrewCost"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CrewCost"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CrewCost"
            param.DbType = System.Data.DbType.[Double]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[Double]
            param.IsNullable = true
            param.SourceColumn = "CrewCost"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_SAID"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "SAID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_SAID"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "SAID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_EMID"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "EMID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_EMID"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "EMID"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_CrewNo"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CrewNo"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_CrewNo"
            param.DbType = System.Data.DbType.[Int32]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "CrewNo"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New MySql.Data.MySqlClient.MySqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.EvlaZoConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New MySql.Data.MySqlClient.MySqlCommand(0) {}
            Me._commandCollection(0) = New MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        crewrnd, CrewListID, ARACrewIDCL, ARACrewName, CompetitionID, E"& _ 
                "ventIdentifier, OriginalEventIdentifier, SubmittingClub, DateSubmitted, Paid, Pai"& _ 
                "dDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Withdrawn,"& _ 
                " Scratched, OARAAccepted, Refunded, Rejected, Composite, CrewNotes, Registered, "& _ 
                "CrewStr, CrewCost, SAID, EMID, CrewNo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            tblCrewList"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As TEMSDataSet.tblCrewListDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As TEMSDataSet.tblCrewListDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As TEMSDataSet.tblCrewListDataTable = New TEMSDataSet.tblCrewListDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As TEMSDataSet.tblCrewListDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As TEMSDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "tblCrewList")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_crewrnd As System.Nullable(Of Integer), ByVal Original_CrewListID As Integer, ByVal Original_ARACrewIDCL As System.Nullable(Of UInteger), ByVal Original_ARACrewName As String, ByVal Original_CompetitionID As System.Nullable(Of UInteger), ByVal Original_EventIdentifier As String, ByVal Original_OriginalEventIdentifier As String, ByVal Original_SubmittingClub As String, ByVal Original_DateSubmitted As System.Nullable(Of Date), ByVal Original_Paid As System.Nullable(Of ULong), ByVal Original_PaidDate As System.Nullable(Of Date), ByVal Original_Withdrawn As System.Nullable(Of ULong), ByVal Original_Scratched As System.Nullable(Of ULong), ByVal Original_OARAAccepted As System.Nullable(Of ULong), ByVal Original_Refunded As System.Nullable(Of ULong), ByVal Original_Rejected As System.Nullable(Of ULong), ByVal Original_Composite As System.Nullable(Of ULong), ByVal Original_CrewNotes As String, ByVal Original_Registered As System.Nullable(Of ULong), ByVal Original_CrewStr As String, ByVal Original_CrewCost As System.Nullable(Of Double), ByVal Original_SAID As System.Nullable(Of Integer), ByVal Original_EMID As System.Nullable(Of Integer), ByVal Original_CrewNo As System.Nullable(Of Integer)) As Integer
            If (Original_crewrnd.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_crewrnd.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(1).Value = System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_CrewListID,Integer)
            If (Original_ARACrewIDCL.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_ARACrewIDCL.Value,UInteger)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (Original_ARACrewName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_ARACrewName,String)
            End If
            If (Original_CompetitionID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_CompetitionID.Value,UInteger)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (Original_EventIdentifier Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_EventIdentifier,String)
            End If
            If (Original_OriginalEventIdentifier Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_OriginalEventIdentifier,String)
            End If
            If (Original_SubmittingClub Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_SubmittingClub,String)
            End If
            If (Original_DateSubmitted.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_DateSubmitted.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = System.DBNull.Value
            End If
            If (Original_Paid.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Paid.Value,ULong)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = System.DBNull.Value
            End If
            If (Original_PaidDate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_PaidDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = System.DBNull.Value
            End If
            If (Original_Withdrawn.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Withdrawn.Value,ULong)
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = System.DBNull.Value
            End If
            If (Original_Scratched.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Scratched.Value,ULong)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = System.DBNull.Value
            End If
            If (Original_OARAAccepted.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_OARAAccepted.Value,ULong)
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = System.DBNull.Value
            End If
            If (Original_Refunded.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Refunded.Value,ULong)
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = System.DBNull.Value
            End If
            If (Original_Rejected.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Rejected.Value,ULong)
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = System.DBNull.Value
            End If
            If (Original_Composite.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Composite.Value,ULong)
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = System.DBNull.Value
            End If
            If (Original_CrewNotes Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_CrewNotes,String)
            End If
            If (Original_Registered.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Registered.Value,ULong)
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = System.DBNull.Value
            End If
            If (Original_CrewStr Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_CrewStr,String)
            End If
            If (Original_CrewCost.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_CrewCost.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = System.DBNull.Value
            End If
            If (Original_SAID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_SAID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = System.DBNull.Value
            End If
            If (Original_EMID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_EMID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = System.DBNull.Value
            End If
            If (Original_CrewNo.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_CrewNo.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal crewrnd As System.Nullable(Of Integer), ByVal ARACrewIDCL As System.Nullable(Of UInteger), ByVal ARACrewName As String, ByVal CompetitionID As System.Nullable(Of UInteger), ByVal EventIdentifier As String, ByVal OriginalEventIdentifier As String, ByVal SubmittingClub As String, ByVal DateSubmitted As System.Nullable(Of Date), ByVal Paid As System.Nullable(Of ULong), ByVal PaidDate As System.Nullable(Of Date), ByVal Withdrawn As System.Nullable(Of ULong), ByVal Scratched As System.Nullable(Of ULong), ByVal OARAAccepted As System.Nullable(Of ULong), ByVal Refunded As System.Nullable(Of ULong), ByVal Rejected As System.Nullable(Of ULong), ByVal Composite As System.Nullable(Of ULong), ByVal CrewNotes As String, ByVal Registered As System.Nullable(Of ULong), ByVal CrewStr As String, ByVal CrewCost As System.Nullable(Of Double), ByVal SAID As System.Nullable(Of Integer), ByVal EMID As System.Nullable(Of Integer), ByVal CrewNo As System.Nullable(Of Integer)) As Integer
            If (crewrnd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(crewrnd.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (ARACrewIDCL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ARACrewIDCL.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If (ARACrewName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(ARACrewName,String)
            End If
            If (CompetitionID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(CompetitionID.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
            End If
            If (EventIdentifier Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(EventIdentifier,String)
            End If
            If (OriginalEventIdentifier Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(OriginalEventIdentifier,String)
            End If
            If (SubmittingClub Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(SubmittingClub,String)
            End If
            If (DateSubmitted.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(DateSubmitted.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = System.DBNull.Value
            End If
            If (Paid.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Paid.Value,ULong)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (PaidDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(PaidDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = System.DBNull.Value
            End If
            If (Withdrawn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Withdrawn.Value,ULong)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = System.DBNull.Value
            End If
            If (Scratched.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Scratched.Value,ULong)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = System.DBNull.Value
            End If
            If (OARAAccepted.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(OARAAccepted.Value,ULong)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = System.DBNull.Value
            End If
            If (Refunded.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Refunded.Value,ULong)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = System.DBNull.Value
            End If
            If (Rejected.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Rejected.Value,ULong)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = System.DBNull.Value
            End If
            If (Composite.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Composite.Value,ULong)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = System.DBNull.Value
            End If
            If (CrewNotes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(CrewNotes,String)
            End If
            If (Registered.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Registered.Value,ULong)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = System.DBNull.Value
            End If
            If (CrewStr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(CrewStr,String)
            End If
            If (CrewCost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(CrewCost.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = System.DBNull.Value
            End If
            If (SAID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(SAID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = System.DBNull.Value
            End If
            If (EMID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(EMID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = System.DBNull.Value
            End If
            If (CrewNo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(CrewNo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal crewrnd As System.Nullable(Of Integer), ByVal ARACrewIDCL As System.Nullable(Of UInteger), ByVal ARACrewName As String, ByVal CompetitionID As System.Nullable(Of UInteger), ByVal EventIdentifier As String, ByVal OriginalEventIdentifier As String, ByVal SubmittingClub As String, ByVal DateSubmitted As System.Nullable(Of Date), ByVal Paid As System.Nullable(Of ULong), ByVal PaidDate As System.Nullable(Of Date), ByVal Withdrawn As System.Nullable(Of ULong), ByVal Scratched As System.Nullable(Of ULong), ByVal OARAAccepted As System.Nullable(Of ULong), ByVal Refunded As System.Nullable(Of ULong), ByVal Rejected As System.Nullable(Of ULong), ByVal Composite As System.Nullable(Of ULong), ByVal CrewNotes As String, ByVal Registered As System.Nullable(Of ULong), ByVal CrewStr As String, ByVal CrewCost As System.Nullable(Of Double), ByVal SAID As System.Nullable(Of Integer), ByVal EMID As System.Nullable(Of Integer), ByVal CrewNo As System.Nullable(Of Integer), ByVal Original_crewrnd As System.Nullable(Of Integer), ByVal Original_CrewListID As Integer, ByVal Original_ARACrewIDCL As System.Nullable(Of UInteger), ByVal Original_ARACrewName As String, ByVal Original_CompetitionID As System.Nullable(Of UInteger), ByVal Original_EventIdentifier As String, ByVal Original_OriginalEventIdentifier As String, ByVal Original_SubmittingClub As String, ByVal Original_DateSubmitted As System.Nullable(Of Date), ByVal Original_Paid As System.Nullable(Of ULong), ByVal Original_PaidDate As System.Nullable(Of Date), ByVal Original_Withdrawn As System.Nullable(Of ULong), ByVal Original_Scratched As System.Nullable(Of ULong), ByVal Original_OARAAccepted As System.Nullable(Of ULong), ByVal Original_Refunded As System.Nullable(Of ULong), ByVal Original_Rejected As System.Nullable(Of ULong), ByVal Original_Composite As System.Nullable(Of ULong), ByVal Original_CrewNotes As String, ByVal Original_Registered As System.Nullable(Of ULong), ByVal Original_CrewStr As String, ByVal Original_CrewCost As System.Nullable(Of Double), ByVal Original_SAID As System.Nullable(Of Integer), ByVal Original_EMID As System.Nullable(Of Integer), ByVal Original_CrewNo As System.Nullable(Of Integer)) As Integer
            If (crewrnd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(crewrnd.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (ARACrewIDCL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ARACrewIDCL.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If (ARACrewName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ARACrewName,String)
            End If
            If (CompetitionID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(CompetitionID.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
            End If
            If (EventIdentifier Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(EventIdentifier,String)
            End If
            If (OriginalEventIdentifier Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(OriginalEventIdentifier,String)
            End If
            If (SubmittingClub Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(SubmittingClub,String)
            End If
            If (DateSubmitted.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(DateSubmitted.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = System.DBNull.Value
            End If
            If (Paid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Paid.Value,ULong)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (PaidDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(PaidDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = System.DBNull.Value
            End If
            If (Withdrawn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Withdrawn.Value,ULong)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = System.DBNull.Value
            End If
            If (Scratched.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Scratched.Value,ULong)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = System.DBNull.Value
            End If
            If (OARAAccepted.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(OARAAccepted.Value,ULong)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = System.DBNull.Value
            End If
            If (Refunded.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Refunded.Value,ULong)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = System.DBNull.Value
            End If
            If (Rejected.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Rejected.Value,ULong)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = System.DBNull.Value
            End If
            If (Composite.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Composite.Value,ULong)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = System.DBNull.Value
            End If
            If (CrewNotes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(CrewNotes,String)
            End If
            If (Registered.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Registered.Value,ULong)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = System.DBNull.Value
            End If
            If (CrewStr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(CrewStr,String)
            End If
            If (CrewCost.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(CrewCost.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = System.DBNull.Value
            End If
            If (SAID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(SAID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = System.DBNull.Value
            End If
            If (EMID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(EMID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = System.DBNull.Value
            End If
            If (CrewNo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(CrewNo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = System.DBNull.Value
            End If
            If (Original_crewrnd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_crewrnd.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_CrewListID,Integer)
            If (Original_ARACrewIDCL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_ARACrewIDCL.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(27).Value = System.DBNull.Value
            End If
            If (Original_ARACrewName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_ARACrewName,String)
            End If
            If (Original_CompetitionID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_CompetitionID.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = System.DBNull.Value
            End If
            If (Original_EventIdentifier Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_EventIdentifier,String)
            End If
            If (Original_OriginalEventIdentifier Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_OriginalEventIdentifier,String)
            End If
            If (Original_SubmittingClub Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_SubmittingClub,String)
            End If
            If (Original_DateSubmitted.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_DateSubmitted.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(39).Value = System.DBNull.Value
            End If
            If (Original_Paid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Paid.Value,ULong)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = System.DBNull.Value
            End If
            If (Original_PaidDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_PaidDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = System.DBNull.Value
            End If
            If (Original_Withdrawn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Withdrawn.Value,ULong)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = System.DBNull.Value
            End If
            If (Original_Scratched.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Scratched.Value,ULong)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = System.DBNull.Value
            End If
            If (Original_OARAAccepted.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_OARAAccepted.Value,ULong)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = System.DBNull.Value
            End If
            If (Original_Refunded.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Refunded.Value,ULong)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = System.DBNull.Value
            End If
            If (Original_Rejected.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Rejected.Value,ULong)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = System.DBNull.Value
            End If
            If (Original_Composite.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Composite.Value,ULong)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = System.DBNull.Value
            End If
            If (Original_CrewNotes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_CrewNotes,String)
            End If
            If (Original_Registered.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Registered.Value,ULong)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = System.DBNull.Value
            End If
            If (Original_CrewStr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_CrewStr,String)
            End If
            If (Original_CrewCost.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_CrewCost.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = System.DBNull.Value
            End If
            If (Original_SAID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_SAID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = System.DBNull.Value
            End If
            If (Original_EMID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_EMID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = System.DBNull.Value
            End If
            If (Original_CrewNo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_CrewNo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
End Namespace
