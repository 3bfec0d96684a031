Option Strict Off
Option Explicit On


Partial Public Class tblImportTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Overridable Function Update( _
                ByVal CompetitionID As Global.System.Nullable(Of Global.System.UInt32),  _
                ByVal CompetitionYear As Global.System.Nullable(Of Short),  _
                ByVal Imported As String,  _
                ByVal NumberRowers As Global.System.Nullable(Of Global.System.UInt32),  _
                ByVal Sculling As Global.System.Nullable(Of Global.System.UInt64),  _
                ByVal CoxedEvent As Global.System.Nullable(Of Global.System.UInt64),  _
                ByVal Gender As String,  _
                ByVal EventType As String,  _
                ByVal MaxAge As Global.System.Nullable(Of Integer),  _
                ByVal SubCat As String,  _
                ByVal MinAge As Global.System.Nullable(Of Integer),  _
                ByVal ARACrewStatus As String,  _
                ByVal Lightweight As Global.System.Nullable(Of Global.System.UInt64),  _
                ByVal BespokeClassification As String,  _
                ByVal BoatName As String,  _
                ByVal AllowQualify As Global.System.Nullable(Of Global.System.UInt64),  _
                ByVal EventIdentifier As String,  _
                ByVal SubmittingClub As String,  _
                ByVal SubmittingClubIndex As String,  _
                ByVal ARACrewID As Global.System.Nullable(Of Global.System.UInt32),  _
                ByVal ARACrewName As String,  _
                ByVal CrewPriority As Global.System.Nullable(Of Integer),  _
                ByVal BowNo As String,  _
                ByVal Surname As String,  _
                ByVal FirstNames As String,  _
                ByVal DofB As Global.System.Nullable(Of Date),  _
                ByVal Weight As Global.System.Nullable(Of Global.System.UInt32),  _
                ByVal RowingPoints As String,  _
                ByVal ScullingPoints As String,  _
                ByVal Cox As Global.System.Nullable(Of Global.System.UInt64),  _
                ByVal MembershipNo As String,  _
                ByVal MembersClub As String,  _
                ByVal MembersClubIndex As String,  _
                ByVal DateSubmitted As Global.System.Nullable(Of Date),  _
                ByVal Paid As Global.System.Nullable(Of Global.System.UInt64),  _
                ByVal PaidDate As Global.System.Nullable(Of Date),  _
                ByVal Withdrawn As Global.System.Nullable(Of Global.System.UInt64),  _
                ByVal Scratched As Global.System.Nullable(Of Global.System.UInt64),  _
                ByVal OARAAccepted As Global.System.Nullable(Of Global.System.UInt64),  _
                ByVal Refunded As Global.System.Nullable(Of Global.System.UInt64),  _
                ByVal Rejected As Global.System.Nullable(Of Global.System.UInt64),  _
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
                ByVal Composite As Global.System.Nullable(Of Global.System.UInt64),  _
                ByVal CrewNotes As String,  _
                ByVal RowingPointsNo As Global.System.Nullable(Of Global.System.UInt32),  _
                ByVal ScullingPointsNo As Global.System.Nullable(Of Global.System.UInt32),  _
                ByVal Original_ImportID As UInteger,  _
                ByVal Original_CompetitionID As Global.System.Nullable(Of Global.System.UInt32),  _
                ByVal Original_CompetitionYear As Global.System.Nullable(Of Short),  _
                ByVal Original_Imported As String,  _
                ByVal Original_NumberRowers As Global.System.Nullable(Of Global.System.UInt32),  _
                ByVal Original_Sculling As Global.System.Nullable(Of Global.System.UInt64),  _
                ByVal Original_CoxedEvent As Global.System.Nullable(Of Global.System.UInt64),  _
                ByVal Original_Gender As String,  _
                ByVal Original_EventType As String,  _
                ByVal Original_MaxAge As Global.System.Nullable(Of Integer),  _
                ByVal Original_SubCat As String,  _
                ByVal Original_MinAge As Global.System.Nullable(Of Integer),  _
                ByVal Original_ARACrewStatus As String,  _
                ByVal Original_Lightweight As Global.System.Nullable(Of Global.System.UInt64),  _
                ByVal Original_BespokeClassification As String,  _
                ByVal Original_BoatName As String,  _
                ByVal Original_AllowQualify As Global.System.Nullable(Of Global.System.UInt64),  _
                ByVal Original_EventIdentifier As String,  _
                ByVal Original_SubmittingClub As String,  _
                ByVal Original_SubmittingClubIndex As String,  _
                ByVal Original_ARACrewID As Global.System.Nullable(Of Global.System.UInt32),  _
                ByVal Original_ARACrewName As String,  _
                ByVal Original_CrewPriority As Global.System.Nullable(Of Integer),  _
                ByVal Original_BowNo As String,  _
                ByVal Original_Surname As String,  _
                ByVal Original_FirstNames As String,  _
                ByVal Original_DofB As Global.System.Nullable(Of Date),  _
                ByVal Original_Weight As Global.System.Nullable(Of Global.System.UInt32),  _
                ByVal Original_RowingPoints As String,  _
                ByVal Original_ScullingPoints As String,  _
                ByVal Original_Cox As Global.System.Nullable(Of Global.System.UInt64),  _
                ByVal Original_MembershipNo As String,  _
                ByVal Original_MembersClub As String,  _
                ByVal Original_MembersClubIndex As String,  _
                ByVal Original_DateSubmitted As Global.System.Nullable(Of Date),  _
                ByVal Original_Paid As Global.System.Nullable(Of Global.System.UInt64),  _
                ByVal Original_PaidDate As Global.System.Nullable(Of Date),  _
                ByVal Original_Withdrawn As Global.System.Nullable(Of Global.System.UInt64),  _
                ByVal Original_Scratched As Global.System.Nullable(Of Global.System.UInt64),  _
                ByVal Original_OARAAccepted As Global.System.Nullable(Of Global.System.UInt64),  _
                ByVal Original_Refunded As Global.System.Nullable(Of Global.System.UInt64),  _
                ByVal Original_Rejected As Global.System.Nullable(Of Global.System.UInt64),  _
                ByVal Original_EmergencyContact As String,  _
                ByVal Original_EmergencyContactMobile As String,  _
                ByVal Original_EmergencyContactEmail As String,  _
                ByVal Original_SubmittingOARAAdministrator As String,  _
                ByVal Original_SubmittingOARAAdministratorHomePhone As String,  _
                ByVal Original_SubmittingOARAAdministratorWorkPhone As String,  _
                ByVal Original_SubmittingOARAAdministratorMobilePhone As String,  _
                ByVal Original_SubmittingOARAAdministratorEmail As String,  _
                ByVal Original_Coach As String,  _
                ByVal Original_BoatingPermissionClub As String,  _
                ByVal Original_BoatingPermissionClubIndex As String,  _
                ByVal Original_Composite As Global.System.Nullable(Of Global.System.UInt64),  _
                ByVal Original_CrewNotes As String,  _
                ByVal Original_RowingPointsNo As Global.System.Nullable(Of Global.System.UInt32),  _
                ByVal Original_ScullingPointsNo As Global.System.Nullable(Of Global.System.UInt32)) As Integer
        If (CompetitionID.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CompetitionID.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        End If
        If (CompetitionYear.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(CompetitionYear.Value,Short)
        Else
            Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        End If
        If (Imported Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Imported,String)
        End If
        If (NumberRowers.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(NumberRowers.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (Sculling.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Sculling.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (CoxedEvent.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(CoxedEvent.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (Gender Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Gender,String)
        End If
        If (EventType Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(EventType,String)
        End If
        If (MaxAge.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(MaxAge.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        If (SubCat Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(SubCat,String)
        End If
        If (MinAge.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(MinAge.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (ARACrewStatus Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ARACrewStatus,String)
        End If
        If (Lightweight.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Lightweight.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
        End If
        If (BespokeClassification Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(BespokeClassification,String)
        End If
        If (BoatName Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(BoatName,String)
        End If
        If (AllowQualify.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(AllowQualify.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
        End If
        If (EventIdentifier Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(EventIdentifier,String)
        End If
        If (SubmittingClub Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(SubmittingClub,String)
        End If
        If (SubmittingClubIndex Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(SubmittingClubIndex,String)
        End If
        If (ARACrewID.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(ARACrewID.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
        End If
        If (ARACrewName Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(ARACrewName,String)
        End If
        If (CrewPriority.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(CrewPriority.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
        End If
        If (BowNo Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(BowNo,String)
        End If
        If (Surname Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Surname,String)
        End If
        If (FirstNames Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(FirstNames,String)
        End If
        If (DofB.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(DofB.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
        End If
        If (Weight.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Weight.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
        End If
        If (RowingPoints Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(RowingPoints,String)
        End If
        If (ScullingPoints Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(ScullingPoints,String)
        End If
        If (Cox.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Cox.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
        End If
        If (MembershipNo Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(MembershipNo,String)
        End If
        If (MembersClub Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(MembersClub,String)
        End If
        If (MembersClubIndex Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(MembersClubIndex,String)
        End If
        If (DateSubmitted.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(DateSubmitted.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
        End If
        If (Paid.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Paid.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
        End If
        If (PaidDate.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(PaidDate.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
        End If
        If (Withdrawn.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Withdrawn.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
        End If
        If (Scratched.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Scratched.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
        End If
        If (OARAAccepted.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(OARAAccepted.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
        End If
        If (Refunded.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Refunded.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
        End If
        If (Rejected.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Rejected.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
        End If
        If (EmergencyContact Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(EmergencyContact,String)
        End If
        If (EmergencyContactMobile Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(EmergencyContactMobile,String)
        End If
        If (EmergencyContactEmail Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(EmergencyContactEmail,String)
        End If
        If (SubmittingOARAAdministrator Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(SubmittingOARAAdministrator,String)
        End If
        If (SubmittingOARAAdministratorHomePhone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(SubmittingOARAAdministratorHomePhone,String)
        End If
        If (SubmittingOARAAdministratorWorkPhone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(SubmittingOARAAdministratorWorkPhone,String)
        End If
        If (SubmittingOARAAdministratorMobilePhone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(SubmittingOARAAdministratorMobilePhone,String)
        End If
        If (SubmittingOARAAdministratorEmail Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(SubmittingOARAAdministratorEmail,String)
        End If
        If (Coach Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Coach,String)
        End If
        If (BoatingPermissionClub Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(BoatingPermissionClub,String)
        End If
        If (BoatingPermissionClubIndex Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(BoatingPermissionClubIndex,String)
        End If
        If (Composite.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Composite.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
        End If
        If (CrewNotes Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(CrewNotes,String)
        End If
        If (RowingPointsNo.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(RowingPointsNo.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
        End If
        If (ScullingPointsNo.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(ScullingPointsNo.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
        End If
        Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_ImportID,UInteger)
        If (Original_CompetitionID.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_CompetitionID.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
        End If
        If (Original_CompetitionYear.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_CompetitionYear.Value,Short)
        Else
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
        End If
        If (Original_Imported Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Imported,String)
        End If
        If (Original_NumberRowers.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_NumberRowers.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
        End If
        If (Original_Sculling.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Sculling.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
        End If
        If (Original_CoxedEvent.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_CoxedEvent.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
        End If
        If (Original_Gender Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Gender,String)
        End If
        If (Original_EventType Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_EventType,String)
        End If
        If (Original_MaxAge.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_MaxAge.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
        End If
        If (Original_SubCat Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_SubCat,String)
        End If
        If (Original_MinAge.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_MinAge.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
        End If
        If (Original_ARACrewStatus Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_ARACrewStatus,String)
        End If
        If (Original_Lightweight.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_Lightweight.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
        End If
        If (Original_BespokeClassification Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_BespokeClassification,String)
        End If
        If (Original_BoatName Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_BoatName,String)
        End If
        If (Original_AllowQualify.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_AllowQualify.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
        End If
        If (Original_EventIdentifier Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_EventIdentifier,String)
        End If
        If (Original_SubmittingClub Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_SubmittingClub,String)
        End If
        If (Original_SubmittingClubIndex Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_SubmittingClubIndex,String)
        End If
        If (Original_ARACrewID.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_ARACrewID.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
        End If
        If (Original_ARACrewName Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_ARACrewName,String)
        End If
        If (Original_CrewPriority.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_CrewPriority.Value,Integer)
        Else
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
        End If
        If (Original_BowNo Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_BowNo,String)
        End If
        If (Original_Surname Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_Surname,String)
        End If
        If (Original_FirstNames Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_FirstNames,String)
        End If
        If (Original_DofB.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_DofB.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
        End If
        If (Original_Weight.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_Weight.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
        End If
        If (Original_RowingPoints Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_RowingPoints,String)
        End If
        If (Original_ScullingPoints Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_ScullingPoints,String)
        End If
        If (Original_Cox.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_Cox.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
        End If
        If (Original_MembershipNo Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_MembershipNo,String)
        End If
        If (Original_MembersClub Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_MembersClub,String)
        End If
        If (Original_MembersClubIndex Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_MembersClubIndex,String)
        End If
        If (Original_DateSubmitted.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_DateSubmitted.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
        End If
        If (Original_Paid.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_Paid.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
        End If
        If (Original_PaidDate.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_PaidDate.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
        End If
        If (Original_Withdrawn.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Withdrawn.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
        End If
        If (Original_Scratched.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_Scratched.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
        End If
        If (Original_OARAAccepted.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_OARAAccepted.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
        End If
        If (Original_Refunded.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_Refunded.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
        End If
        If (Original_Rejected.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_Rejected.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
        End If
        If (Original_EmergencyContact Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_EmergencyContact,String)
        End If
        If (Original_EmergencyContactMobile Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_EmergencyContactMobile,String)
        End If
        If (Original_EmergencyContactEmail Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_EmergencyContactEmail,String)
        End If
        If (Original_SubmittingOARAAdministrator Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_SubmittingOARAAdministrator,String)
        End If
        If (Original_SubmittingOARAAdministratorHomePhone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_SubmittingOARAAdministratorHomePhone,String)
        End If
        If (Original_SubmittingOARAAdministratorWorkPhone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_SubmittingOARAAdministratorWorkPhone,String)
        End If
        If (Original_SubmittingOARAAdministratorMobilePhone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_SubmittingOARAAdministratorMobilePhone,String)
        End If
        If (Original_SubmittingOARAAdministratorEmail Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_SubmittingOARAAdministratorEmail,String)
        End If
        If (Original_Coach Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_Coach,String)
        End If
        If (Original_BoatingPermissionClub Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_BoatingPermissionClub,String)
        End If
        If (Original_BoatingPermissionClubIndex Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_BoatingPermissionClubIndex,String)
        End If
        If (Original_Composite.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_Composite.Value,ULong)
        Else
            Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
        End If
        If (Original_CrewNotes Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_CrewNotes,String)
        End If
        If (Original_RowingPointsNo.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_RowingPointsNo.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
        End If
        If (Original_ScullingPointsNo.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_ScullingPointsNo.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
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
