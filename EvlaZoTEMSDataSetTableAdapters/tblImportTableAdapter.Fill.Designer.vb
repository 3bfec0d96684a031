Option Strict Off
Option Explicit On


Partial Public Class tblImportTableAdapter
    Inherits Global.System.ComponentModel.Component
    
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
        Me._commandCollection(0).CommandText = "SELECT `ImportID`, `CompetitionID`, `CompetitionYear`, `Imported`, `NumberRowers`," & _
            " `Sculling`, `CoxedEvent`, `Gender`, `EventType`, `MaxAge`, `SubCat`, `MinAge`, " & _
            "`ARACrewStatus`, `Lightweight`, `BespokeClassification`, `BoatName`, `AllowQuali" & _
            "fy`, `EventIdentifier`, `SubmittingClub`, `SubmittingClubIndex`, `ARACrewID`, `A" & _
            "RACrewName`, `CrewPriority`, `BowNo`, `Surname`, `FirstNames`, `DofB`, `Weight`," & _
            " `RowingPoints`, `ScullingPoints`, `Cox`, `MembershipNo`, `MembersClub`, `Member" & _
            "sClubIndex`, `DateSubmitted`, `Paid`, `PaidDate`, `Withdrawn`, `Scratched`, `OAR" & _
            "AAccepted`, `Refunded`, `Rejected`, `EmergencyContact`, `EmergencyContactMobile" & _
            "`, `EmergencyContactEmail`, `SubmittingOARAAdministrator`, `SubmittingOARAAdmini" & _
            "stratorHomePhone`, `SubmittingOARAAdministratorWorkPhone`, `SubmittingOARAAdmini" & _
            "stratorMobilePhone`, `SubmittingOARAAdministratorEmail`, `Coach`, `BoatingPermis" & _
            "sionClub`, `BoatingPermissionClubIndex`, `Composite`, `CrewNotes`, `RowingPoints" & _
            "No`, `ScullingPointsNo` FROM `tblImport`"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Overridable Function Fill(ByVal dataTable As TEMSDataSet.tblImportDataTable) As Integer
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
    Public Overloads Overridable Function GetData() As TEMSDataSet.tblImportDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As TEMSDataSet.tblImportDataTable = New TEMSDataSet.tblImportDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataTable As TEMSDataSet.tblImportDataTable) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataSet As TEMSDataSet) As Integer
        Return Me.Adapter.Update(dataSet, "tblImport")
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
