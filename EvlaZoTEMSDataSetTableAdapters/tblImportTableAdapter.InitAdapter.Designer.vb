
Partial Public Class tblImportTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitAdapter()
        Me._adapter = New Global.MySql.Data.MySqlClient.MySqlDataAdapter
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "tblImport"
        tableMapping.ColumnMappings.Add("ImportID", "ImportID")
        tableMapping.ColumnMappings.Add("CompetitionID", "CompetitionID")
        tableMapping.ColumnMappings.Add("CompetitionYear", "CompetitionYear")
        tableMapping.ColumnMappings.Add("Imported", "Imported")
        tableMapping.ColumnMappings.Add("NumberRowers", "NumberRowers")
        tableMapping.ColumnMappings.Add("Sculling", "Sculling")
        tableMapping.ColumnMappings.Add("CoxedEvent", "CoxedEvent")
        tableMapping.ColumnMappings.Add("Gender", "Gender")
        tableMapping.ColumnMappings.Add("EventType", "EventType")
        tableMapping.ColumnMappings.Add("MaxAge", "MaxAge")
        tableMapping.ColumnMappings.Add("SubCat", "SubCat")
        tableMapping.ColumnMappings.Add("MinAge", "MinAge")
        tableMapping.ColumnMappings.Add("ARACrewStatus", "ARACrewStatus")
        tableMapping.ColumnMappings.Add("Lightweight", "Lightweight")
        tableMapping.ColumnMappings.Add("BespokeClassification", "BespokeClassification")
        tableMapping.ColumnMappings.Add("BoatName", "BoatName")
        tableMapping.ColumnMappings.Add("AllowQualify", "AllowQualify")
        tableMapping.ColumnMappings.Add("EventIdentifier", "EventIdentifier")
        tableMapping.ColumnMappings.Add("SubmittingClub", "SubmittingClub")
        tableMapping.ColumnMappings.Add("SubmittingClubIndex", "SubmittingClubIndex")
        tableMapping.ColumnMappings.Add("ARACrewID", "ARACrewID")
        tableMapping.ColumnMappings.Add("ARACrewName", "ARACrewName")
        tableMapping.ColumnMappings.Add("CrewPriority", "CrewPriority")
        tableMapping.ColumnMappings.Add("BowNo", "BowNo")
        tableMapping.ColumnMappings.Add("Surname", "Surname")
        tableMapping.ColumnMappings.Add("FirstNames", "FirstNames")
        tableMapping.ColumnMappings.Add("DofB", "DofB")
        tableMapping.ColumnMappings.Add("Weight", "Weight")
        tableMapping.ColumnMappings.Add("RowingPoints", "RowingPoints")
        tableMapping.ColumnMappings.Add("ScullingPoints", "ScullingPoints")
        tableMapping.ColumnMappings.Add("Cox", "Cox")
        tableMapping.ColumnMappings.Add("MembershipNo", "MembershipNo")
        tableMapping.ColumnMappings.Add("MembersClub", "MembersClub")
        tableMapping.ColumnMappings.Add("MembersClubIndex", "MembersClubIndex")
        tableMapping.ColumnMappings.Add("DateSubmitted", "DateSubmitted")
        tableMapping.ColumnMappings.Add("Paid", "Paid")
        tableMapping.ColumnMappings.Add("PaidDate", "PaidDate")
        tableMapping.ColumnMappings.Add("Withdrawn", "Withdrawn")
        tableMapping.ColumnMappings.Add("Scratched", "Scratched")
        tableMapping.ColumnMappings.Add("OARAAccepted", "OARAAccepted")
        tableMapping.ColumnMappings.Add("Refunded", "Refunded")
        tableMapping.ColumnMappings.Add("Rejected", "Rejected")
        tableMapping.ColumnMappings.Add("EmergencyContact", "EmergencyContact")
        tableMapping.ColumnMappings.Add("EmergencyContactMobile", "EmergencyContactMobile")
        tableMapping.ColumnMappings.Add("EmergencyContactEmail", "EmergencyContactEmail")
        tableMapping.ColumnMappings.Add("SubmittingOARAAdministrator", "SubmittingOARAAdministrator")
        tableMapping.ColumnMappings.Add("SubmittingOARAAdministratorHomePhone", "SubmittingOARAAdministratorHomePhone")
        tableMapping.ColumnMappings.Add("SubmittingOARAAdministratorWorkPhone", "SubmittingOARAAdministratorWorkPhone")
        tableMapping.ColumnMappings.Add("SubmittingOARAAdministratorMobilePhone", "SubmittingOARAAdministratorMobilePhone")
        tableMapping.ColumnMappings.Add("SubmittingOARAAdministratorEmail", "SubmittingOARAAdministratorEmail")
        tableMapping.ColumnMappings.Add("Coach", "Coach")
        tableMapping.ColumnMappings.Add("BoatingPermissionClub", "BoatingPermissionClub")
        tableMapping.ColumnMappings.Add("BoatingPermissionClubIndex", "BoatingPermissionClubIndex")
        tableMapping.ColumnMappings.Add("Composite", "Composite")
        tableMapping.ColumnMappings.Add("CrewNotes", "CrewNotes")
        tableMapping.ColumnMappings.Add("RowingPointsNo", "RowingPointsNo")
        tableMapping.ColumnMappings.Add("ScullingPointsNo", "ScullingPointsNo")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.MySql.Data.MySqlClient.MySqlCommand
        Me._adapter.DeleteCommand.Connection = Me.Connection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM `tblImport` WHERE ((`ImportID` = @Original_ImportID) AND " & _
            "((@IsNull_CompetitionID = 1 AND `CompetitionID` IS NULL) OR (`CompetitionID` = @Original_CompetitionID)) AND " & _
            "((@IsNull_CompetitionYear = 1 AND `CompetitionYear` IS NULL) OR (`CompetitionYear` = @Original_CompetitionYear)) AND " & _
            "((@IsNull_Imported = 1 AND `Imported` IS NULL) OR (`Imported` = @Original_Imported)) AND " & _
            "((@IsNull_NumberRowers = 1 AND `NumberRowers` IS NULL) OR (`NumberRowers` = @Original_NumberRowers)) AND " & _
            "((@IsNull_Sculling = 1 AND `Sculling` IS NULL) OR (`Sculling` = @Original_Sculling)) AND " & _
            "((@IsNull_CoxedEvent = 1 AND `CoxedEvent` IS NULL) OR (`CoxedEvent` = @Original_CoxedEvent)) AND " & _
            "((@IsNull_Gender = 1 AND `Gender` IS NULL) OR (`Gender` = @Original_Gender)) AND " & _
            "((@IsNull_EventType = 1 AND `EventType` IS NULL) OR (`EventType` = @Original_EventType)) AND " & _
            "((@IsNull_MaxAge = 1 AND `MaxAge` IS NULL) OR (`MaxAge` = @Original_MaxAge)) AND " & _
            "((@IsNull_SubCat = 1 AND `SubCat` IS NULL) OR (`SubCat` = @Original_SubCat)) AND " & _
            "((@IsNull_MinAge = 1 AND `MinAge` IS NULL) OR (`MinAge` = @Original_MinAge)) AND " & _
            "((@IsNull_ARACrewStatus = 1 AND `ARACrewStatus` IS NULL) OR (`ARACrewStatus` = @Original_ARACrewStatus)) AND " & _
            "((@IsNull_Lightweight = 1 AND `Lightweight` IS NULL) OR (`Lightweight` = @Original_Lightweight)) AND " & _
            "((@IsNull_BespokeClassification = 1 AND `BespokeClassification` IS NULL) OR (`BespokeClassification` = @Original_BespokeClassification)) AND " & _
            "((@IsNull_BoatName = 1 AND `BoatName` IS NULL) OR (`BoatName` = @Original_BoatName)) AND " & _
            "((@IsNull_AllowQualify = 1 AND `AllowQualify` IS NULL) OR (`AllowQualify` = @Original_AllowQualify)) AND " & _
            "((@IsNull_EventIdentifier = 1 AND `EventIdentifier` IS NULL) OR (`EventIdentifier` = @Original_EventIdentifier)) AND " & _
            "((@IsNull_SubmittingClub = 1 AND `SubmittingClub` IS NULL) OR (`SubmittingClub` = @Original_SubmittingClub)) AND " & _
            "((@IsNull_SubmittingClubIndex = 1 AND `SubmittingClubIndex` IS NULL) OR (`SubmittingClubIndex` = @Original_SubmittingClubIndex)) AND " & _
            "((@IsNull_ARACrewID = 1 AND `ARACrewID` IS NULL) OR (`ARACrewID` = @Original_ARACrewID)) AND " & _
            "((@IsNull_ARACrewName = 1 AND `ARACrewName` IS NULL) OR (`ARACrewName` = @Original_ARACrewName)) AND " & _
            "((@IsNull_CrewPriority = 1 AND `CrewPriority` IS NULL) OR (`CrewPriority` = @Original_CrewPriority)) AND " & _
            "((@IsNull_BowNo = 1 AND `BowNo` IS NULL) OR (`BowNo` = @Original_BowNo)) AND " & _
            "((@IsNull_Surname = 1 AND `Surname` IS NULL) OR (`Surname` = @Original_Surname)) AND " & _
            "((@IsNull_FirstNames = 1 AND `FirstNames` IS NULL) OR (`FirstNames` = @Original_FirstNames)) AND " & _
            "((@IsNull_DofB = 1 AND `DofB` IS NULL) OR (`DofB` = @Original_DofB)) AND " & _
            "((@IsNull_Weight = 1 AND `Weight` IS NULL) OR (`Weight` = @Original_Weight)) AND " & _
            "((@IsNull_RowingPoints = 1 AND `RowingPoints` IS NULL) OR (`RowingPoints` = @Original_RowingPoints)) AND " & _
            "((@IsNull_ScullingPoints = 1 AND `ScullingPoints` IS NULL) OR (`ScullingPoints` = @Original_ScullingPoints)) AND " & _
            "((@IsNull_Cox = 1 AND `Cox` IS NULL) OR (`Cox` = @Original_Cox)) AND " & _
            "((@IsNull_MembershipNo = 1 AND `MembershipNo` IS NULL) OR (`MembershipNo` = @Original_MembershipNo)) AND " & _
            "((@IsNull_MembersClub = 1 AND `MembersClub` IS NULL) OR (`MembersClub` = @Original_MembersClub)) AND " & _
            "((@IsNull_MembersClubIndex = 1 AND `MembersClubIndex` IS NULL) OR (`MembersClubIndex` = @Original_MembersClubIndex)) AND " & _
            "((@IsNull_DateSubmitted = 1 AND `DateSubmitted` IS NULL) OR (`DateSubmitted` = @Original_DateSubmitted)) AND " & _
            "((@IsNull_Paid = 1 AND `Paid` IS NULL) OR (`Paid` = @Original_Paid)) AND " & _
            "((@IsNull_PaidDate = 1 AND `PaidDate` IS NULL) OR (`PaidDate` = @Original_PaidDate)) AND " & _
            "((@IsNull_Withdrawn = 1 AND `Withdrawn` IS NULL) OR (`Withdrawn` = @Original_Withdrawn)) AND " & _
            "((@IsNull_Scratched = 1 AND `Scratched` IS NULL) OR (`Scratched` = @Original_Scratched)) AND " & _
            "((@IsNull_OARAAccepted = 1 AND `OARAAccepted` IS NULL) OR (`OARAAccepted` = @Original_OARAAccepted)) AND " & _
            "((@IsNull_Refunded = 1 AND `Refunded` IS NULL) OR (`Refunded` = @Original_Refunded)) AND " & _
            "((@IsNull_Rejected = 1 AND `Rejected` IS NULL) OR (`Rejected` = @Original_Rejected)) AND " & _
            "((@IsNull_EmergencyContact = 1 AND `EmergencyContact` IS NULL) OR (`EmergencyContact` = @Original_EmergencyContact)) AND " & _
            "((@IsNull_EmergencyContactMobile = 1 AND `EmergencyContactMobile` IS NULL) OR (`EmergencyContactMobile` = @Original_EmergencyContactMobile)) AND " & _
            "((@IsNull_EmergencyContactEmail = 1 AND `EmergencyContactEmail` IS NULL) OR (`EmergencyContactEmail` = @Original_EmergencyContactEmail)) AND " & _
            "((@IsNull_SubmittingOARAAdministrator = 1 AND `SubmittingOARAAdministrator` IS NULL) OR (`SubmittingOARAAdministrator` = @Original_SubmittingOARAAdministrator)) AND " & _
            "((@IsNull_SubmittingOARAAdministratorHomePhone = 1 AND `SubmittingOARAAdministratorHomePhone` IS NULL) OR (`SubmittingOARAAdministratorHomePhone` = @Original_SubmittingOARAAdministratorHomePhone)) AND " & _
            "((@IsNull_SubmittingOARAAdministratorWorkPhone = 1 AND `SubmittingOARAAdministratorWorkPhone` IS NULL) OR (`SubmittingOARAAdministratorWorkPhone` = @Original_SubmittingOARAAdministratorWorkPhone)) AND " & _
            "((@IsNull_SubmittingOARAAdministratorMobilePhone = 1 AND `SubmittingOARAAdministratorMobilePhone` IS NULL) OR (`SubmittingOARAAdministratorMobilePhone` = @Original_SubmittingOARAAdministratorMobilePhone)) AND " & _
            "((@IsNull_SubmittingOARAAdministratorEmail = 1 AND `SubmittingOARAAdministratorEmail` IS NULL) OR (`SubmittingOARAAdministratorEmail` = @Original_SubmittingOARAAdministratorEmail)) AND " & _
            "((@IsNull_Coach = 1 AND `Coach` IS NULL) OR (`Coach` = @Original_Coach)) AND " & _
            "((@IsNull_BoatingPermissionClub = 1 AND `BoatingPermissionClub` IS NULL) OR (`BoatingPermissionClub` = @Original_BoatingPermissionClub)) AND " & _
            "((@IsNull_BoatingPermissionClubIndex = 1 AND `BoatingPermissionClubIndex` IS NULL) OR (`BoatingPermissionClubIndex` = @Original_BoatingPermissionClubIndex)) AND " & _
            "((@IsNull_Composite = 1 AND `Composite` IS NULL) OR (`Composite` = @Original_Composite)) AND " & _
            "((@IsNull_CrewNotes = 1 AND `CrewNotes` IS NULL) OR (`CrewNotes` = @Original_CrewNotes)) AND " & _
            "((@IsNull_RowingPointsNo = 1 AND `RowingPointsNo` IS NULL) OR (`RowingPointsNo` = @Original_RowingPointsNo)) AND " & _
            "((@IsNull_ScullingPointsNo = 1 AND `ScullingPointsNo` IS NULL) OR (`ScullingPointsNo` = @Original_ScullingPointsNo)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Dim param As Global.MySql.Data.MySqlClient.MySqlParameter
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_ImportID"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "ImportID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_CompetitionID"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "CompetitionID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_CompetitionID"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "CompetitionID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_CompetitionYear"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "CompetitionYear"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_CompetitionYear"
        param.DbType = Global.System.Data.DbType.Int16
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int16
        param.IsNullable = true
        param.SourceColumn = "CompetitionYear"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Imported"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Imported"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Imported"
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Binary
        param.IsNullable = true
        param.SourceColumn = "Imported"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_NumberRowers"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "NumberRowers"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_NumberRowers"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "NumberRowers"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Sculling"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Sculling"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Sculling"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Sculling"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_CoxedEvent"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "CoxedEvent"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_CoxedEvent"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "CoxedEvent"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Gender"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Gender"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Gender"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Gender"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_EventType"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "EventType"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_EventType"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EventType"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_MaxAge"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "MaxAge"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_MaxAge"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "MaxAge"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_SubCat"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "SubCat"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_SubCat"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubCat"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_MinAge"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "MinAge"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_MinAge"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "MinAge"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_ARACrewStatus"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "ARACrewStatus"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_ARACrewStatus"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "ARACrewStatus"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Lightweight"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Lightweight"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Lightweight"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Lightweight"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_BespokeClassification"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "BespokeClassification"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_BespokeClassification"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BespokeClassification"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_BoatName"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "BoatName"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_BoatName"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BoatName"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_AllowQualify"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "AllowQualify"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_AllowQualify"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "AllowQualify"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_EventIdentifier"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "EventIdentifier"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_EventIdentifier"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EventIdentifier"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_SubmittingClub"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "SubmittingClub"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_SubmittingClub"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingClub"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_SubmittingClubIndex"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "SubmittingClubIndex"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_SubmittingClubIndex"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingClubIndex"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_ARACrewID"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "ARACrewID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_ARACrewID"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "ARACrewID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_ARACrewName"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "ARACrewName"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_ARACrewName"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "ARACrewName"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_CrewPriority"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "CrewPriority"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_CrewPriority"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "CrewPriority"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_BowNo"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "BowNo"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_BowNo"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BowNo"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Surname"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Surname"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Surname"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Surname"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_FirstNames"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "FirstNames"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_FirstNames"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "FirstNames"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_DofB"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "DofB"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_DofB"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "DofB"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Weight"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Weight"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Weight"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "Weight"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_RowingPoints"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "RowingPoints"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_RowingPoints"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "RowingPoints"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_ScullingPoints"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "ScullingPoints"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_ScullingPoints"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "ScullingPoints"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Cox"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Cox"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Cox"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Cox"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_MembershipNo"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "MembershipNo"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_MembershipNo"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "MembershipNo"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_MembersClub"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "MembersClub"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_MembersClub"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "MembersClub"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_MembersClubIndex"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "MembersClubIndex"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_MembersClubIndex"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "MembersClubIndex"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_DateSubmitted"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "DateSubmitted"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_DateSubmitted"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "DateSubmitted"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Paid"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Paid"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Paid"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Paid"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_PaidDate"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "PaidDate"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_PaidDate"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "PaidDate"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Withdrawn"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Withdrawn"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Withdrawn"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Withdrawn"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Scratched"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Scratched"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Scratched"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Scratched"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_OARAAccepted"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "OARAAccepted"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_OARAAccepted"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "OARAAccepted"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Refunded"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Refunded"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Refunded"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Refunded"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Rejected"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Rejected"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Rejected"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Rejected"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_EmergencyContact"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "EmergencyContact"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_EmergencyContact"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EmergencyContact"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_EmergencyContactMobile"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "EmergencyContactMobile"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_EmergencyContactMobile"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EmergencyContactMobile"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_EmergencyContactEmail"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "EmergencyContactEmail"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_EmergencyContactEmail"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EmergencyContactEmail"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_SubmittingOARAAdministrator"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministrator"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_SubmittingOARAAdministrator"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministrator"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_SubmittingOARAAdministratorHomePhone"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministratorHomePhone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_SubmittingOARAAdministratorHomePhone"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministratorHomePhone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_SubmittingOARAAdministratorWorkPhone"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministratorWorkPhone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_SubmittingOARAAdministratorWorkPhone"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministratorWorkPhone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_SubmittingOARAAdministratorMobilePhone"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministratorMobilePhone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_SubmittingOARAAdministratorMobilePhone"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministratorMobilePhone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_SubmittingOARAAdministratorEmail"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministratorEmail"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_SubmittingOARAAdministratorEmail"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministratorEmail"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Coach"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Coach"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Coach"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Coach"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_BoatingPermissionClub"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "BoatingPermissionClub"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_BoatingPermissionClub"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BoatingPermissionClub"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_BoatingPermissionClubIndex"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "BoatingPermissionClubIndex"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_BoatingPermissionClubIndex"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BoatingPermissionClubIndex"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Composite"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Composite"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Composite"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Composite"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_CrewNotes"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "CrewNotes"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_CrewNotes"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "CrewNotes"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_RowingPointsNo"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "RowingPointsNo"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_RowingPointsNo"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "RowingPointsNo"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_ScullingPointsNo"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "ScullingPointsNo"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_ScullingPointsNo"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "ScullingPointsNo"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        Me._adapter.InsertCommand = New Global.MySql.Data.MySqlClient.MySqlCommand
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO `tblImport` (`CompetitionID`, `CompetitionYear`, `Imported`, `NumberRowers`, " & _
            "`Sculling`, `CoxedEvent`, `Gender`, `EventType`, `MaxAge`, `SubCat`, `MinAge`, `ARACrewStatus`, " & _
            "`Lightweight`, `BespokeClassification`, `BoatName`, `AllowQualify`, `EventIdentifier`, " & _
            "`SubmittingClub`, `SubmittingClubIndex`, `ARACrewID`, `ARACrewName`, `CrewPriority`, `BowNo`, " & _
            "`Surname`, `FirstNames`, `DofB`, `Weight`, `RowingPoints`, `ScullingPoints`, `Cox`, " & _
            "`MembershipNo`, `MembersClub`, `MembersClubIndex`, `DateSubmitted`, `Paid`, `PaidDate`, " & _
            "`Withdrawn`, `Scratched`, `OARAAccepted`, `Refunded`, `Rejected`, `EmergencyContact`, " & _
            "`EmergencyContactMobile`, `EmergencyContactEmail`, `SubmittingOARAAdministrator`, " & _
            "`SubmittingOARAAdministratorHomePhone`, `SubmittingOARAAdministratorWorkPhone`, " & _
            "`SubmittingOARAAdministratorMobilePhone`, `SubmittingOARAAdministratorEmail`, `Coach`, " & _
            "`BoatingPermissionClub`, `BoatingPermissionClubIndex`, `Composite`, `CrewNotes`, " & _
            "`RowingPointsNo`, `ScullingPointsNo`) VALUES (@CompetitionID, @CompetitionYear, @Imported, " & _
            "@NumberRowers, @Sculling, @CoxedEvent, @Gender, @EventType, @MaxAge, @SubCat, @MinAge, " & _
            "@ARACrewStatus, @Lightweight, @BespokeClassification, @BoatName, @AllowQualify, @EventIdentifier, " & _
            "@SubmittingClub, @SubmittingClubIndex, @ARACrewID, @ARACrewName, @CrewPriority, @BowNo, " & _
            "@Surname, @FirstNames, @DofB, @Weight, @RowingPoints, @ScullingPoints, @Cox, @MembershipNo, " & _
            "@MembersClub, @MembersClubIndex, @DateSubmitted, @Paid, @PaidDate, @Withdrawn, @Scratched, " & _
            "@OARAAccepted, @Refunded, @Rejected, @EmergencyContact, @EmergencyContactMobile, " & _
            "@EmergencyContactEmail, @SubmittingOARAAdministrator, @SubmittingOARAAdministratorHomePhone, " & _
            "@SubmittingOARAAdministratorWorkPhone, @SubmittingOARAAdministratorMobilePhone, " & _
            "@SubmittingOARAAdministratorEmail, @Coach, @BoatingPermissionClub, @BoatingPermissionClubIndex, " & _
            "@Composite, @CrewNotes, @RowingPointsNo, @ScullingPointsNo)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@CompetitionID"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "CompetitionID"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@CompetitionYear"
        param.DbType = Global.System.Data.DbType.Int16
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int16
        param.IsNullable = true
        param.SourceColumn = "CompetitionYear"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Imported"
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Binary
        param.IsNullable = true
        param.SourceColumn = "Imported"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@NumberRowers"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "NumberRowers"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Sculling"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Sculling"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@CoxedEvent"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "CoxedEvent"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Gender"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Gender"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@EventType"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EventType"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@MaxAge"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "MaxAge"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@SubCat"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubCat"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@MinAge"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "MinAge"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@ARACrewStatus"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "ARACrewStatus"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Lightweight"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Lightweight"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@BespokeClassification"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BespokeClassification"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@BoatName"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BoatName"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@AllowQualify"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "AllowQualify"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@EventIdentifier"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EventIdentifier"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@SubmittingClub"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingClub"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@SubmittingClubIndex"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingClubIndex"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@ARACrewID"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "ARACrewID"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@ARACrewName"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "ARACrewName"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@CrewPriority"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "CrewPriority"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@BowNo"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BowNo"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Surname"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Surname"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@FirstNames"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "FirstNames"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@DofB"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "DofB"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Weight"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "Weight"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@RowingPoints"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "RowingPoints"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@ScullingPoints"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "ScullingPoints"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Cox"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Cox"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@MembershipNo"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "MembershipNo"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@MembersClub"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "MembersClub"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@MembersClubIndex"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "MembersClubIndex"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@DateSubmitted"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "DateSubmitted"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Paid"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Paid"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@PaidDate"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "PaidDate"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Withdrawn"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Withdrawn"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Scratched"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Scratched"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@OARAAccepted"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "OARAAccepted"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Refunded"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Refunded"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Rejected"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Rejected"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@EmergencyContact"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EmergencyContact"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@EmergencyContactMobile"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EmergencyContactMobile"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@EmergencyContactEmail"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EmergencyContactEmail"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@SubmittingOARAAdministrator"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministrator"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@SubmittingOARAAdministratorHomePhone"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministratorHomePhone"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@SubmittingOARAAdministratorWorkPhone"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministratorWorkPhone"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@SubmittingOARAAdministratorMobilePhone"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministratorMobilePhone"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@SubmittingOARAAdministratorEmail"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministratorEmail"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Coach"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Coach"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@BoatingPermissionClub"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BoatingPermissionClub"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@BoatingPermissionClubIndex"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BoatingPermissionClubIndex"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Composite"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Composite"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@CrewNotes"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "CrewNotes"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@RowingPointsNo"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "RowingPointsNo"
        Me._adapter.InsertCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@ScullingPointsNo"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "ScullingPointsNo"
        Me._adapter.InsertCommand.Parameters.Add(param)
        Me._adapter.UpdateCommand = New Global.MySql.Data.MySqlClient.MySqlCommand
        Me._adapter.UpdateCommand.Connection = Me.Connection
        Me._adapter.UpdateCommand.CommandText = "UPDATE `tblImport` SET `CompetitionID` = @CompetitionID, `CompetitionYear` = @CompetitionYear, " & _
            "`Imported` = @Imported, `NumberRowers` = @NumberRowers, `Sculling` = @Sculling, " & _
            "`CoxedEvent` = @CoxedEvent, `Gender` = @Gender, `EventType` = @EventType, `MaxAge` = @MaxAge, " & _
            "`SubCat` = @SubCat, `MinAge` = @MinAge, `ARACrewStatus` = @ARACrewStatus, " & _
            "`Lightweight` = @Lightweight, `BespokeClassification` = @BespokeClassification, " & _
            "`BoatName` = @BoatName, `AllowQualify` = @AllowQualify, `EventIdentifier` = @EventIdentifier, " & _
            "`SubmittingClub` = @SubmittingClub, `SubmittingClubIndex` = @SubmittingClubIndex, " & _
            "`ARACrewID` = @ARACrewID, `ARACrewName` = @ARACrewName, `CrewPriority` = @CrewPriority, " & _
            "`BowNo` = @BowNo, `Surname` = @Surname, `FirstNames` = @FirstNames, `DofB` = @DofB, " & _
            "`Weight` = @Weight, `RowingPoints` = @RowingPoints, `ScullingPoints` = @ScullingPoints, " & _
            "`Cox` = @Cox, `MembershipNo` = @MembershipNo, `MembersClub` = @MembersClub, " & _
            "`MembersClubIndex` = @MembersClubIndex, `DateSubmitted` = @DateSubmitted, `Paid` = @Paid, " & _
            "`PaidDate` = @PaidDate, `Withdrawn` = @Withdrawn, `Scratched` = @Scratched, " & _
            "`OARAAccepted` = @OARAAccepted, `Refunded` = @Refunded, `Rejected` = @Rejected, " & _
            "`EmergencyContact` = @EmergencyContact, `EmergencyContactMobile` = @EmergencyContactMobile, " & _
            "`EmergencyContactEmail` = @EmergencyContactEmail, " & _
            "`SubmittingOARAAdministrator` = @SubmittingOARAAdministrator, " & _
            "`SubmittingOARAAdministratorHomePhone` = @SubmittingOARAAdministratorHomePhone, " & _
            "`SubmittingOARAAdministratorWorkPhone` = @SubmittingOARAAdministratorWorkPhone, " & _
            "`SubmittingOARAAdministratorMobilePhone` = @SubmittingOARAAdministratorMobilePhone, " & _
            "`SubmittingOARAAdministratorEmail` = @SubmittingOARAAdministratorEmail, `Coach` = @Coach, " & _
            "`BoatingPermissionClub` = @BoatingPermissionClub, " & _
            "`BoatingPermissionClubIndex` = @BoatingPermissionClubIndex, `Composite` = @Composite, " & _
            "`CrewNotes` = @CrewNotes, `RowingPointsNo` = @RowingPointsNo, " & _
            "`ScullingPointsNo` = @ScullingPointsNo WHERE ((`ImportID` = @Original_ImportID) AND " & _
            "((@IsNull_CompetitionID = 1 AND `CompetitionID` IS NULL) OR (`CompetitionID` = @Original_CompetitionID)) AND " & _
            "((@IsNull_CompetitionYear = 1 AND `CompetitionYear` IS NULL) OR (`CompetitionYear` = @Original_CompetitionYear)) AND " & _
            "((@IsNull_Imported = 1 AND `Imported` IS NULL) OR (`Imported` = @Original_Imported)) AND " & _
            "((@IsNull_NumberRowers = 1 AND `NumberRowers` IS NULL) OR (`NumberRowers` = @Original_NumberRowers)) AND " & _
            "((@IsNull_Sculling = 1 AND `Sculling` IS NULL) OR (`Sculling` = @Original_Sculling)) AND " & _
            "((@IsNull_CoxedEvent = 1 AND `CoxedEvent` IS NULL) OR (`CoxedEvent` = @Original_CoxedEvent)) AND " & _
            "((@IsNull_Gender = 1 AND `Gender` IS NULL) OR (`Gender` = @Original_Gender)) AND " & _
            "((@IsNull_EventType = 1 AND `EventType` IS NULL) OR (`EventType` = @Original_EventType)) AND " & _
            "((@IsNull_MaxAge = 1 AND `MaxAge` IS NULL) OR (`MaxAge` = @Original_MaxAge)) AND " & _
            "((@IsNull_SubCat = 1 AND `SubCat` IS NULL) OR (`SubCat` = @Original_SubCat)) AND " & _
            "((@IsNull_MinAge = 1 AND `MinAge` IS NULL) OR (`MinAge` = @Original_MinAge)) AND " & _
            "((@IsNull_ARACrewStatus = 1 AND `ARACrewStatus` IS NULL) OR (`ARACrewStatus` = @Original_ARACrewStatus)) AND " & _
            "((@IsNull_Lightweight = 1 AND `Lightweight` IS NULL) OR (`Lightweight` = @Original_Lightweight)) AND " & _
            "((@IsNull_BespokeClassification = 1 AND `BespokeClassification` IS NULL) OR (`BespokeClassification` = @Original_BespokeClassification)) AND " & _
            "((@IsNull_BoatName = 1 AND `BoatName` IS NULL) OR (`BoatName` = @Original_BoatName)) AND " & _
            "((@IsNull_AllowQualify = 1 AND `AllowQualify` IS NULL) OR (`AllowQualify` = @Original_AllowQualify)) AND " & _
            "((@IsNull_EventIdentifier = 1 AND `EventIdentifier` IS NULL) OR (`EventIdentifier` = @Original_EventIdentifier)) AND " & _
            "((@IsNull_SubmittingClub = 1 AND `SubmittingClub` IS NULL) OR (`SubmittingClub` = @Original_SubmittingClub)) AND " & _
            "((@IsNull_SubmittingClubIndex = 1 AND `SubmittingClubIndex` IS NULL) OR (`SubmittingClubIndex` = @Original_SubmittingClubIndex)) AND " & _
            "((@IsNull_ARACrewID = 1 AND `ARACrewID` IS NULL) OR (`ARACrewID` = @Original_ARACrewID)) AND " & _
            "((@IsNull_ARACrewName = 1 AND `ARACrewName` IS NULL) OR (`ARACrewName` = @Original_ARACrewName)) AND " & _
            "((@IsNull_CrewPriority = 1 AND `CrewPriority` IS NULL) OR (`CrewPriority` = @Original_CrewPriority)) AND " & _
            "((@IsNull_BowNo = 1 AND `BowNo` IS NULL) OR (`BowNo` = @Original_BowNo)) AND " & _
            "((@IsNull_Surname = 1 AND `Surname` IS NULL) OR (`Surname` = @Original_Surname)) AND " & _
            "((@IsNull_FirstNames = 1 AND `FirstNames` IS NULL) OR (`FirstNames` = @Original_FirstNames)) AND " & _
            "((@IsNull_DofB = 1 AND `DofB` IS NULL) OR (`DofB` = @Original_DofB)) AND " & _
            "((@IsNull_Weight = 1 AND `Weight` IS NULL) OR (`Weight` = @Original_Weight)) AND " & _
            "((@IsNull_RowingPoints = 1 AND `RowingPoints` IS NULL) OR (`RowingPoints` = @Original_RowingPoints)) AND " & _
            "((@IsNull_ScullingPoints = 1 AND `ScullingPoints` IS NULL) OR (`ScullingPoints` = @Original_ScullingPoints)) AND " & _
            "((@IsNull_Cox = 1 AND `Cox` IS NULL) OR (`Cox` = @Original_Cox)) AND " & _
            "((@IsNull_MembershipNo = 1 AND `MembershipNo` IS NULL) OR (`MembershipNo` = @Original_MembershipNo)) AND " & _
            "((@IsNull_MembersClub = 1 AND `MembersClub` IS NULL) OR (`MembersClub` = @Original_MembersClub)) AND " & _
            "((@IsNull_MembersClubIndex = 1 AND `MembersClubIndex` IS NULL) OR (`MembersClubIndex` = @Original_MembersClubIndex)) AND " & _
            "((@IsNull_DateSubmitted = 1 AND `DateSubmitted` IS NULL) OR (`DateSubmitted` = @Original_DateSubmitted)) AND " & _
            "((@IsNull_Paid = 1 AND `Paid` IS NULL) OR (`Paid` = @Original_Paid)) AND " & _
            "((@IsNull_PaidDate = 1 AND `PaidDate` IS NULL) OR (`PaidDate` = @Original_PaidDate)) AND " & _
            "((@IsNull_Withdrawn = 1 AND `Withdrawn` IS NULL) OR (`Withdrawn` = @Original_Withdrawn)) AND " & _
            "((@IsNull_Scratched = 1 AND `Scratched` IS NULL) OR (`Scratched` = @Original_Scratched)) AND " & _
            "((@IsNull_OARAAccepted = 1 AND `OARAAccepted` IS NULL) OR (`OARAAccepted` = @Original_OARAAccepted)) AND " & _
            "((@IsNull_Refunded = 1 AND `Refunded` IS NULL) OR (`Refunded` = @Original_Refunded)) AND " & _
            "((@IsNull_Rejected = 1 AND `Rejected` IS NULL) OR (`Rejected` = @Original_Rejected)) AND " & _
            "((@IsNull_EmergencyContact = 1 AND `EmergencyContact` IS NULL) OR (`EmergencyContact` = @Original_EmergencyContact)) AND " & _
            "((@IsNull_EmergencyContactMobile = 1 AND `EmergencyContactMobile` IS NULL) OR (`EmergencyContactMobile` = @Original_EmergencyContactMobile)) AND " & _
            "((@IsNull_EmergencyContactEmail = 1 AND `EmergencyContactEmail` IS NULL) OR (`EmergencyContactEmail` = @Original_EmergencyContactEmail)) AND " & _
            "((@IsNull_SubmittingOARAAdministrator = 1 AND `SubmittingOARAAdministrator` IS NULL) OR (`SubmittingOARAAdministrator` = @Original_SubmittingOARAAdministrator)) AND " & _
            "((@IsNull_SubmittingOARAAdministratorHomePhone = 1 AND `SubmittingOARAAdministratorHomePhone` IS NULL) OR (`SubmittingOARAAdministratorHomePhone` = @Original_SubmittingOARAAdministratorHomePhone)) AND " & _
            "((@IsNull_SubmittingOARAAdministratorWorkPhone = 1 AND `SubmittingOARAAdministratorWorkPhone` IS NULL) OR (`SubmittingOARAAdministratorWorkPhone` = @Original_SubmittingOARAAdministratorWorkPhone)) AND " & _
            "((@IsNull_SubmittingOARAAdministratorMobilePhone = 1 AND `SubmittingOARAAdministratorMobilePhone` IS NULL) OR (`SubmittingOARAAdministratorMobilePhone` = @Original_SubmittingOARAAdministratorMobilePhone)) AND " & _
            "((@IsNull_SubmittingOARAAdministratorEmail = 1 AND `SubmittingOARAAdministratorEmail` IS NULL) OR (`SubmittingOARAAdministratorEmail` = @Original_SubmittingOARAAdministratorEmail)) AND " & _
            "((@IsNull_Coach = 1 AND `Coach` IS NULL) OR (`Coach` = @Original_Coach)) AND " & _
            "((@IsNull_BoatingPermissionClub = 1 AND `BoatingPermissionClub` IS NULL) OR (`BoatingPermissionClub` = @Original_BoatingPermissionClub)) AND " & _
            "((@IsNull_BoatingPermissionClubIndex = 1 AND `BoatingPermissionClubIndex` IS NULL) OR (`BoatingPermissionClubIndex` = @Original_BoatingPermissionClubIndex)) AND " & _
            "((@IsNull_Composite = 1 AND `Composite` IS NULL) OR (`Composite` = @Original_Composite)) AND " & _
            "((@IsNull_CrewNotes = 1 AND `CrewNotes` IS NULL) OR (`CrewNotes` = @Original_CrewNotes)) AND " & _
            "((@IsNull_RowingPointsNo = 1 AND `RowingPointsNo` IS NULL) OR (`RowingPointsNo` = @Original_RowingPointsNo)) AND " & _
            "((@IsNull_ScullingPointsNo = 1 AND `ScullingPointsNo` IS NULL) OR (`ScullingPointsNo` = @Original_ScullingPointsNo)))"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@CompetitionID"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "CompetitionID"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@CompetitionYear"
        param.DbType = Global.System.Data.DbType.Int16
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int16
        param.IsNullable = true
        param.SourceColumn = "CompetitionYear"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Imported"
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Binary
        param.IsNullable = true
        param.SourceColumn = "Imported"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@NumberRowers"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "NumberRowers"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Sculling"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Sculling"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@CoxedEvent"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "CoxedEvent"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Gender"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Gender"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@EventType"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EventType"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@MaxAge"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "MaxAge"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@SubCat"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubCat"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@MinAge"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "MinAge"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@ARACrewStatus"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "ARACrewStatus"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Lightweight"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Lightweight"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@BespokeClassification"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BespokeClassification"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@BoatName"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BoatName"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@AllowQualify"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "AllowQualify"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@EventIdentifier"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EventIdentifier"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@SubmittingClub"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingClub"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@SubmittingClubIndex"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingClubIndex"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@ARACrewID"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "ARACrewID"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@ARACrewName"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "ARACrewName"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@CrewPriority"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "CrewPriority"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@BowNo"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BowNo"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Surname"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Surname"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@FirstNames"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "FirstNames"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@DofB"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "DofB"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Weight"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "Weight"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@RowingPoints"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "RowingPoints"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@ScullingPoints"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "ScullingPoints"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Cox"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Cox"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@MembershipNo"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "MembershipNo"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@MembersClub"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "MembersClub"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@MembersClubIndex"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "MembersClubIndex"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@DateSubmitted"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "DateSubmitted"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Paid"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Paid"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@PaidDate"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "PaidDate"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Withdrawn"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Withdrawn"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Scratched"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Scratched"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@OARAAccepted"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "OARAAccepted"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Refunded"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Refunded"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Rejected"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Rejected"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@EmergencyContact"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EmergencyContact"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@EmergencyContactMobile"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EmergencyContactMobile"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@EmergencyContactEmail"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EmergencyContactEmail"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@SubmittingOARAAdministrator"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministrator"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@SubmittingOARAAdministratorHomePhone"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministratorHomePhone"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@SubmittingOARAAdministratorWorkPhone"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministratorWorkPhone"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@SubmittingOARAAdministratorMobilePhone"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministratorMobilePhone"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@SubmittingOARAAdministratorEmail"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministratorEmail"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Coach"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Coach"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@BoatingPermissionClub"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BoatingPermissionClub"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@BoatingPermissionClubIndex"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BoatingPermissionClubIndex"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Composite"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Composite"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@CrewNotes"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "CrewNotes"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@RowingPointsNo"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "RowingPointsNo"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@ScullingPointsNo"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "ScullingPointsNo"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_ImportID"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "ImportID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_CompetitionID"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "CompetitionID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_CompetitionID"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "CompetitionID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_CompetitionYear"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "CompetitionYear"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_CompetitionYear"
        param.DbType = Global.System.Data.DbType.Int16
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int16
        param.IsNullable = true
        param.SourceColumn = "CompetitionYear"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Imported"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Imported"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Imported"
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Binary
        param.IsNullable = true
        param.SourceColumn = "Imported"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_NumberRowers"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "NumberRowers"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_NumberRowers"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "NumberRowers"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Sculling"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Sculling"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Sculling"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Sculling"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_CoxedEvent"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "CoxedEvent"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_CoxedEvent"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "CoxedEvent"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Gender"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Gender"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Gender"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Gender"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_EventType"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "EventType"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_EventType"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EventType"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_MaxAge"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "MaxAge"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_MaxAge"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "MaxAge"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_SubCat"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "SubCat"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_SubCat"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubCat"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_MinAge"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "MinAge"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_MinAge"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "MinAge"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_ARACrewStatus"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "ARACrewStatus"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_ARACrewStatus"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "ARACrewStatus"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Lightweight"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Lightweight"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Lightweight"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Lightweight"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_BespokeClassification"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "BespokeClassification"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_BespokeClassification"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BespokeClassification"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_BoatName"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "BoatName"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_BoatName"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BoatName"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_AllowQualify"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "AllowQualify"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_AllowQualify"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "AllowQualify"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_EventIdentifier"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "EventIdentifier"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_EventIdentifier"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EventIdentifier"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_SubmittingClub"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "SubmittingClub"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_SubmittingClub"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingClub"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_SubmittingClubIndex"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "SubmittingClubIndex"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_SubmittingClubIndex"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingClubIndex"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_ARACrewID"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "ARACrewID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_ARACrewID"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "ARACrewID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_ARACrewName"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "ARACrewName"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_ARACrewName"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "ARACrewName"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_CrewPriority"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "CrewPriority"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_CrewPriority"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "CrewPriority"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_BowNo"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "BowNo"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_BowNo"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BowNo"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Surname"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Surname"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Surname"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Surname"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_FirstNames"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "FirstNames"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_FirstNames"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "FirstNames"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_DofB"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "DofB"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_DofB"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "DofB"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Weight"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Weight"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Weight"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "Weight"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_RowingPoints"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "RowingPoints"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_RowingPoints"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "RowingPoints"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_ScullingPoints"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "ScullingPoints"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_ScullingPoints"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "ScullingPoints"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Cox"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Cox"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Cox"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Cox"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_MembershipNo"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "MembershipNo"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_MembershipNo"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "MembershipNo"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_MembersClub"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "MembersClub"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_MembersClub"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "MembersClub"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_MembersClubIndex"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "MembersClubIndex"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_MembersClubIndex"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "MembersClubIndex"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_DateSubmitted"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "DateSubmitted"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_DateSubmitted"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "DateSubmitted"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Paid"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Paid"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Paid"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Paid"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_PaidDate"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "PaidDate"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_PaidDate"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "PaidDate"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Withdrawn"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Withdrawn"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Withdrawn"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Withdrawn"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Scratched"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Scratched"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Scratched"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Scratched"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_OARAAccepted"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "OARAAccepted"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_OARAAccepted"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "OARAAccepted"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Refunded"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Refunded"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Refunded"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Refunded"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Rejected"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Rejected"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Rejected"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Rejected"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_EmergencyContact"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "EmergencyContact"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_EmergencyContact"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EmergencyContact"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_EmergencyContactMobile"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "EmergencyContactMobile"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_EmergencyContactMobile"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EmergencyContactMobile"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_EmergencyContactEmail"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "EmergencyContactEmail"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_EmergencyContactEmail"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "EmergencyContactEmail"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_SubmittingOARAAdministrator"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministrator"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_SubmittingOARAAdministrator"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministrator"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_SubmittingOARAAdministratorHomePhone"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministratorHomePhone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_SubmittingOARAAdministratorHomePhone"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministratorHomePhone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_SubmittingOARAAdministratorWorkPhone"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministratorWorkPhone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_SubmittingOARAAdministratorWorkPhone"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministratorWorkPhone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_SubmittingOARAAdministratorMobilePhone"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministratorMobilePhone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_SubmittingOARAAdministratorMobilePhone"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministratorMobilePhone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_SubmittingOARAAdministratorEmail"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministratorEmail"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_SubmittingOARAAdministratorEmail"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "SubmittingOARAAdministratorEmail"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Coach"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Coach"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Coach"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "Coach"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_BoatingPermissionClub"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "BoatingPermissionClub"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_BoatingPermissionClub"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BoatingPermissionClub"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_BoatingPermissionClubIndex"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "BoatingPermissionClubIndex"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_BoatingPermissionClubIndex"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "BoatingPermissionClubIndex"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_Composite"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Composite"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_Composite"
        param.DbType = Global.System.Data.DbType.UInt64
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Bit
        param.IsNullable = true
        param.SourceColumn = "Composite"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_CrewNotes"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "CrewNotes"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_CrewNotes"
        param.DbType = Global.System.Data.DbType.String
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "CrewNotes"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_RowingPointsNo"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "RowingPointsNo"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_RowingPointsNo"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "RowingPointsNo"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@IsNull_ScullingPointsNo"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "ScullingPointsNo"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        
        param = New Global.MySql.Data.MySqlClient.MySqlParameter
        param.ParameterName = "@Original_ScullingPointsNo"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "ScullingPointsNo"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
    End Sub
    
End Class
