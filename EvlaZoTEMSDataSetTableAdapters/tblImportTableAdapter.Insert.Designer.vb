Option Strict Off
Option Explicit On


Partial Public Class tblImportTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Overloads Overridable Function Insert( _
                ByVal CompetitionID As Global.System.Nullable(Of UInteger),  _
                ByVal CompetitionYear As Global.System.Nullable(Of Short),  _
                ByVal Imported As String,  _
                ByVal NumberRowers As Global.System.Nullable(Of UInteger),  _
                ByVal Sculling As Global.System.Nullable(Of ULong),  _
                ByVal CoxedEvent As Global.System.Nullable(Of ULong),  _
                ByVal Gender As String,  _
                ByVal EventType As String,  _
                ByVal MaxAge As Global.System.Nullable(Of Integer),  _
                ByVal SubCat As String,  _
                ByVal MinAge As Global.System.Nullable(Of Integer),  _
                ByVal ARACrewStatus As String,  _
                ByVal Lightweight As Global.System.Nullable(Of ULong),  _
                ByVal BespokeClassification As String,  _
                ByVal BoatName As String,  _
                ByVal AllowQualify As Global.System.Nullable(Of ULong),  _
                ByVal EventIdentifier As String,  _
                ByVal SubmittingClub As String,  _
                ByVal SubmittingClubIndex As String,  _
                ByVal ARACrewID As Global.System.Nullable(Of UInteger),  _
                ByVal ARACrewName As String,  _
                ByVal CrewPriority As Global.System.Nullable(Of Integer),  _
                ByVal BowNo As String,  _
                ByVal Surname As String,  _
                ByVal FirstNames As String,  _
                ByVal DofB As Global.System.Nullable(Of Date),  _
                ByVal Weight As Global.System.Nullable(Of UInteger),  _
                ByVal RowingPoints As String,  _
                ByVal ScullingPoints As String,  _
                ByVal Cox As Global.System.Nullable(Of ULong),  _
                ByVal MembershipNo As String,  _
                ByVal MembersClub As String,  _
                ByVal MembersClubIndex As String,  _
                ByVal DateSubmitted As Global.System.Nullable(Of Date),  _
                ByVal Paid As Global.System.Nullable(Of ULong),  _
                ByVal PaidDate As Global.System.Nullable(Of Date),  _
                ByVal Withdrawn As Global.System.Nullable(Of ULong),  _
                ByVal Scratched As Global.System.Nullable(Of ULong),  _
                ByVal OARAAccepted As Global.System.Nullable(Of ULong),  _
                ByVal Refunded As Global.System.Nullable(Of ULong),  _
                ByVal Rejected As Global.System.Nullable(Of ULong),  _
                ByVal EmergencyContact As String,  _
                ByVal EmergencyContactMobile As String,  _
                ByVal EmergencyContactEmail As String,  _
                ByVal SubmittingOARAAdministrator As String,  _
                ByVal SubmittingOARAAdministratorHomePhone As String,  _
                ByVal SubmittingOARAAdministratorWorkPhone As String,  _
                ByVal SubmittingOARAAdministratorMobilePhone As String,  _
                ByVal SubmittingOARAAdministratorEmail As String,  _
                ByVal Coach As String,  _
                ByVal BoatingPermissionClub As String,  _
                ByVal BoatingPermissionClubIndex As String,  _
                ByVal Composite As Global.System.Nullable(Of ULong),  _
                ByVal CrewNotes As String,  _
                ByVal RowingPointsNo As Global.System.Nullable(Of UInteger),  _
                ByVal ScullingPointsNo As Global.System.Nullable(Of UInteger)) As Integer
        If (CompetitionID.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(CompetitionID.Value,UInteger)
        Else
            Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (CompetitionYear.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(CompetitionYear.Value,Short)
        Else
            Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (Imported Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Imported,String)
        End If
        If (NumberRowers.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(NumberRowers.Value,UInteger)
        Else
            Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (Sculling.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Sculling.Value,ULong)
        Else
            Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (CoxedEvent.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(CoxedEvent.Value,ULong)
        Else
            Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (Gender Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Gender,String)
        End If
        If (EventType Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(EventType,String)
        End If
        If (MaxAge.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(MaxAge.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        If (SubCat Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(SubCat,String)
        End If
        If (MinAge.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(MinAge.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (ARACrewStatus Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(ARACrewStatus,String)
        End If
        If (Lightweight.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Lightweight.Value,ULong)
        Else
            Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
        End If
        If (BespokeClassification Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(BespokeClassification,String)
        End If
        If (BoatName Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(BoatName,String)
        End If
        If (AllowQualify.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(AllowQualify.Value,ULong)
        Else
            Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
        End If
        If (EventIdentifier Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(EventIdentifier,String)
        End If
        If (SubmittingClub Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(SubmittingClub,String)
        End If
        If (SubmittingClubIndex Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(SubmittingClubIndex,String)
        End If
        If (ARACrewID.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(ARACrewID.Value,UInteger)
        Else
            Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
        End If
        If (ARACrewName Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(ARACrewName,String)
        End If
        If (CrewPriority.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(CrewPriority.Value,Integer)
        Else
            Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
        End If
        If (BowNo Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(BowNo,String)
        End If
        If (Surname Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Surname,String)
        End If
        If (FirstNames Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(FirstNames,String)
        End If
        If (DofB.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(DofB.Value,Date)
        Else
            Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
        End If
        If (Weight.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Weight.Value,UInteger)
        Else
            Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
        End If
        If (RowingPoints Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(RowingPoints,String)
        End If
        If (ScullingPoints Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(ScullingPoints,String)
        End If
        If (Cox.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Cox.Value,ULong)
        Else
            Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
        End If
        If (MembershipNo Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(MembershipNo,String)
        End If
        If (MembersClub Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(MembersClub,String)
        End If
        If (MembersClubIndex Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(MembersClubIndex,String)
        End If
        If (DateSubmitted.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(DateSubmitted.Value,Date)
        Else
            Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
        End If
        If (Paid.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Paid.Value,ULong)
        Else
            Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
        End If
        If (PaidDate.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(PaidDate.Value,Date)
        Else
            Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
        End If
        If (Withdrawn.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Withdrawn.Value,ULong)
        Else
            Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
        End If
        If (Scratched.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(Scratched.Value,ULong)
        Else
            Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
        End If
        If (OARAAccepted.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(OARAAccepted.Value,ULong)
        Else
            Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
        End If
        If (Refunded.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Refunded.Value,ULong)
        Else
            Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
        End If
        If (Rejected.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(Rejected.Value,ULong)
        Else
            Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
        End If
        If (EmergencyContact Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(EmergencyContact,String)
        End If
        If (EmergencyContactMobile Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(EmergencyContactMobile,String)
        End If
        If (EmergencyContactEmail Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(EmergencyContactEmail,String)
        End If
        If (SubmittingOARAAdministrator Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(SubmittingOARAAdministrator,String)
        End If
        If (SubmittingOARAAdministratorHomePhone Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(SubmittingOARAAdministratorHomePhone,String)
        End If
        If (SubmittingOARAAdministratorWorkPhone Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(SubmittingOARAAdministratorWorkPhone,String)
        End If
        If (SubmittingOARAAdministratorMobilePhone Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(SubmittingOARAAdministratorMobilePhone,String)
        End If
        If (SubmittingOARAAdministratorEmail Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(SubmittingOARAAdministratorEmail,String)
        End If
        If (Coach Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(Coach,String)
        End If
        If (BoatingPermissionClub Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(BoatingPermissionClub,String)
        End If
        If (BoatingPermissionClubIndex Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(BoatingPermissionClubIndex,String)
        End If
        If (Composite.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(Composite.Value,ULong)
        Else
            Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
        End If
        If (CrewNotes Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(CrewNotes,String)
        End If
        If (RowingPointsNo.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(RowingPointsNo.Value,UInteger)
        Else
            Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
        End If
        If (ScullingPointsNo.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(ScullingPointsNo.Value,UInteger)
        Else
            Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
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
End Class
