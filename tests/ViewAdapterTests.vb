' Checks each view adapter of the typed dataset against rows the test itself wrote. Each test
' builds a fresh Regatta and reads a view, either with GetData or by Fill into a new TEMSDataSet.
' It then narrows the results to its own rows with a filter on the regatta's Tag or its Mine
' expression before asserting. Other tests' rows sit in the same views, so every filter needs the
' tag, and the sort orders passed to Select or Mine keep the positional asserts stable. Some tests
' edit a view row, call Update, then read the base table and the view again to confirm the write.
Imports EvlaZo
Imports EvlaZo.TEMSDataSetTableAdapters

' The adapters of project EvlaZo that read the views, on a regatta of each
' test's own written through the table adapters (see Regatta).
Public Class ViewAdapterTests

    <Fact>
    Public Sub qryExistingCrews_ReadsTheSeatsOfEnteredCrews()
        Dim r As New Regatta()
        ' Six seats are expected. Sorting by ARACrewIDS and then BowNo puts crew 1's one seat
        ' ahead of crew 2's two, as the first three CrewIDs show.
        Dim rows = Mine(Of TEMSDataSet.qryExistingCrewsRow)(New qryExistingCrewsTableAdapter().GetData(), $"MembershipNo LIKE '{r.Tag}*'", "ARACrewIDS, BowNo")
        Assert.Equal(6, rows.Length)
        Assert.Equal({r.Crew1, r.Crew2, r.Crew2}, rows.Take(3).Select(Function(x) x.CrewID))
    End Sub

    <Fact>
    Public Sub qryImport_SplitsTheMembershipNumberAndReadsItsExpiry()
        ' The number is the prefix XQ plus a random six-digit value, for example XQ123456, so each
        ' run inserts a new membership number; the tag marks this test's import rows.
        Dim tag = NewTag(), number = "XQ" & New Random().Next(100000, 999999)
        ' Only the XQ number gets a membership row here, expiring in year 2028, month 3. ZZ1 gets
        ' none, and its expiry is expected to read back as null.
        Call New tblMembershipTableAdapter().Insert(1, number, 2028, 3)
        Dim import As New TEMSDataSet.tblImportDataTable()
        For Each no In {number, "ZZ1"}
            Dim row = CType(import.NewRow(), TEMSDataSet.tblImportRow)
            ' ImportID is the running row count, so the two rows get 0 and 1.
            row.ImportID = CUInt(import.Rows.Count)
            row.Surname = tag
            row.MembershipNo = no
            import.Rows.Add(row)
        Next
        Call New EvlaZo.TEMSDataSetTableAdapters.tblImportTableAdapter().Update(import)

        Dim ds As New TEMSDataSet()
        Call New qryImportTableAdapter().Fill(ds.qryImport)
        Dim rows = Mine(Of TEMSDataSet.qryImportRow)(ds.qryImport, $"Surname = '{tag}'", "MembershipNo")
        ' MembershipNoPre should hold the two letters before the digits. Sorting by MembershipNo
        ' puts the XQ row before ZZ1.
        Assert.Equal({"XQ", "ZZ"}, rows.Select(Function(x) x.MembershipNoPre))
        ' The expiry columns were inserted as numbers but are compared as the strings "2028" and
        ' "3".
        Assert.Equal(Of Object)("2028", rows(0)("MembershipExprYear"))
        Assert.Equal(Of Object)("3", rows(0)("MembershipExprMon"))
        Assert.True(rows(1).IsNull("MembershipExprYear"))
    End Sub

    <Fact>
    Public Sub qrySeatsSubs_ReadsOnlyTheSeatsTakenAtAnotherBow()
        Dim r As New Regatta()
        ' Assert.Single needs exactly one seat of this regatta in the view, expected to be the
        ' member Dee at bow 2.
        Dim row = Assert.Single(New qrySeatsSubsTableAdapter().GetData().Select($"MembershipNoS LIKE '{r.Tag}*'"))
        Assert.Equal(Of Object)(r.Tag & "Dee", row("MembershipNoS"))
        Assert.Equal(Of Object)("2", row("BowNo"))
    End Sub

    <Fact>
    Public Sub qryCrewCount_CountsTheCrewsStillEnteredByEvent()
        Dim r As New Regatta()
        ' r.Mine is the regatta's filter expression. Sorting by EventIdentifier puts tag & "1"
        ' before tag & "2", with one and two crews.
        Dim rows = New qryCrewCountTableAdapter().GetData().Select(r.Mine, "EventIdentifier")
        Assert.Equal({r.Tag & "1", r.Tag & "2"}, rows.Select(Function(x) x("EventIdentifier").ToString()))
        Assert.Equal({1L, 2L}, rows.Select(Function(x) CLng(x("CrewCount"))))
        ' Withdrawn comes back as an unsigned 64-bit value, so the expected zero is written 0UL to
        ' match its type.
        Assert.Equal(0UL, rows(1)("Withdrawn"))
    End Sub

    <Fact>
    Public Sub qryCrewDetails_JoinsTheAdministratorAndEmergencyContact()
        Dim r As New Regatta()
        Dim ds As New TEMSDataSet()
        Call New qryCrewDetailsTableAdapter().Fill(ds.qryCrewDetails)
        ' Four crew rows are expected. The first should carry the tag as administrator name and
        ' "0700" as the emergency mobile.
        Dim rows = Mine(Of TEMSDataSet.qryCrewDetailsRow)(ds.qryCrewDetails, r.Mine, "CrewNo")
        Assert.Equal(4, rows.Length)
        Assert.Equal(r.Tag, rows(0).SAName)
        Assert.Equal(Of Object)("0700", rows(0)("EMMobile"))
    End Sub

    <Fact>
    Public Sub qryCompetitorDetails_ReadsTheMemberInEachSeat()
        Dim r As New Regatta()
        Dim rows = New qryCompetitorDetailsTableAdapter().GetData().Select($"MembershipNoS LIKE '{r.Tag}*'", "MembershipNoS, CrewID")
        Assert.Equal(6, rows.Length)
        Assert.Equal(Of Object)("Ann", rows(0)("MemberFirstName"))
        ' ExpiryYear is compared as an Integer and RowingPointsNo as an unsigned integer, so each
        ' expected value uses that type.
        Assert.Equal(Of Object)(2028, rows(0)("ExpiryYear"))
        Assert.Equal(Of Object)(10UI, rows(0)("RowingPointsNo"))
    End Sub

    <Fact>
    Public Sub qryNoOppo_ReadsTheOnlyCrewOfAnEvent()
        Dim r As New Regatta()
        ' Adds a fifth crew to event tag & "3", worth 10 points and using the regatta's contact.
        ' The arguments are the tblCrewList columns in order, with Nothing for the null ones.
        Call New tblCrewListTableAdapter().Insert(5, 105, r.Tag & " crew 5", r.CompetitionID, r.Tag & "3", Nothing, "No such club", r.Day, 1, Nothing, 0, 0, 1, 0, 0, 0, Nothing, 0, Nothing, 10.0, r.SAContactID, r.SAContactID, 5)
        Dim ds As New TEMSDataSet()
        Call New qryNoOppoTableAdapter().Fill(ds.qryNoOppo)
        Dim rows = Mine(Of TEMSDataSet.qryNoOppoRow)(ds.qryNoOppo, r.Mine, "CrewNo")
        ' Two rows are expected: crew 1 and the new crew. Only the new crew has no EntrySec.
        Assert.Equal({r.SAContactID, r.SAContactID}, rows.Select(Function(x) x.SAContactID))
        Assert.True(rows(1).IsNull("EntrySec"))
        Dim row = rows(0)
        ' Crew 1 stands alone in its event, so its count is 1 and its points sum is that crew's
        ' 10.
        Assert.Equal(r.Crew1, row.CrewListIDCC)
        Assert.Equal(1L, row.CrewCount)
        Assert.Equal(10D, row.SumOfRowingPointsNo)
        Assert.Equal(1UL, row.EntrySec)
        Assert.Equal(r.Day, row.CompetitionDate)
    End Sub

    <Fact>
    Public Sub qrySeatsCompetitors_ReadsTheCompetitorsAgesAndClub()
        Dim r As New Regatta()
        Dim rows = New qrySeatsCompetitorsTableAdapter().GetData().Select($"MemberLastName = '{r.Tag}'", "MemberFirstName, CrewID")
        Assert.Equal(6, rows.Length)
        ' Sorting by first name and then CrewID puts Bea third, after Ann's two seats.
        Dim bea = rows(2)
        Assert.Equal(Of Object)("Bea", bea("MemberFirstName"))
        Assert.Equal(17L, bea("MastersAge"))
        Assert.Equal(16L, bea("JuniorAge"))
        Assert.Equal(Of Object)(r.ClubName, bea("MembersClubName"))
        Assert.Equal(Of Object)(r.Club, bea("MembersClubIndex"))
    End Sub

    <Fact>
    Public Sub qryCrewSummary_SumsOverTheCrewsCompetitors()
        Dim r As New Regatta()
        Dim ds As New TEMSDataSet()
        Call New qryCrewSummaryTableAdapter().Fill(ds.qryCrewSummary)
        Dim rows = Mine(Of TEMSDataSet.qryCrewSummaryRow)(ds.qryCrewSummary, $"CrewListID = {r.Crew2}", "MemberFirstName")
        Assert.Equal({"Ann", "Bea"}, rows.Select(Function(x) x.MemberFirstName))
        ' The second row, Bea's, carries crew 2's totals: 30 points, average masters age 27 and
        ' minimum junior age 16. The flags mark the crew as senior, neither all juniors nor all
        ' masters.
        Assert.Equal(30D, rows(1).SumOfRowingPointsNo)
        Assert.Equal(27D, rows(1).AvgOfMastersAge)
        Assert.Equal(16L, rows(1).MinOfJuniorAge)
        Assert.Equal({0L, 0L, 1L}, {rows(1).AllJuniors, rows(1).AllMasters, rows(1).SeniorAge})
        Assert.Equal({r.Club, r.ClubName}, {rows(1).MembersClubIndex, rows(1).MembersClubName})
    End Sub

    <Fact>
    Public Sub qryDoubling1_ReadsCompetitorsInMoreThanOneCrew()
        Dim r As New Regatta()
        ' Ann is expected twice, once per crew, and no other member of the regatta.
        Dim rows = New qryDoubling1TableAdapter().GetData().Select($"MemberLastName = '{r.Tag}'", "CrewNo")
        Assert.Equal({"Ann", "Ann"}, rows.Select(Function(x) x("MemberFirstName").ToString()))
        Assert.Equal(2L, rows(0)("TotalEvents"))
        Assert.Equal(Of Object)(r.ClubName, rows(0)("MembersClubName"))
        ' On Ann's second row the earliest time is 10:00, and the gap between her races 1 and 3 is
        ' one hour, also given as 60.
        Assert.Equal(New TimeSpan(10, 0, 0), rows(1)("MinTime"))
        Assert.Equal(New TimeSpan(1, 0, 0), rows(1)("TimeDiff"))
        Assert.Equal(60L, rows(1)("TimeInt"))
        Assert.Equal({1, 3}, {rows(1)("FirstRaceNo"), rows(1)("LastRaceNo")})
    End Sub

    <Fact>
    Public Sub qryEntriesCrewCount_CountsEntriesAndWritesEventsBack()
        Dim r As New Regatta()
        Dim adapter As New qryEntriesCrewCountTableAdapter(), ds As New TEMSDataSet()
        adapter.Fill(ds.qryEntriesCrewCount)
        Dim rows = Mine(Of TEMSDataSet.qryEntriesCrewCountRow)(ds.qryEntriesCrewCount, r.Mine, "EventNo")
        ' Event 3 is expected with zero crews, so the view keeps events that have no entries.
        Assert.Equal({1L, 2L, 0L}, rows.Select(Function(x) x.CrewCount))
        Assert.Equal(r.SponsorID, rows(1).SponsorID)

        ' Renaming through the view must write exactly one tblEventList row and leave SponsorIDEL
        ' unchanged. A fresh GetData then shows the new name.
        rows(1).EventName = r.Tag & " renamed"
        Assert.Equal(1, adapter.Update(ds.qryEntriesCrewCount))
        Dim stored = New tblEventListTableAdapter().GetData().Select($"EventID = {r.Event2}")(0)
        Assert.Equal(Of Object)(r.Tag & " renamed", stored("EventName"))
        Assert.Equal(Of Object)(r.SponsorID, stored("SponsorIDEL"))
        Assert.Equal(r.Tag & " renamed", Mine(Of TEMSDataSet.qryEntriesCrewCountRow)(adapter.GetData(), $"EventID = {r.Event2}")(0).EventName)
    End Sub

    <Fact>
    Public Sub qryEST_ReadsSponsorTrophyAndCountAndWritesEventsBack()
        Dim r As New Regatta()
        Dim adapter As New qryESTTableAdapter(), ds As New TEMSDataSet()
        adapter.Fill(ds.qryEST)
        Dim row = Mine(Of TEMSDataSet.qryESTRow)(ds.qryEST, $"EventID = {r.Event2}")(0)
        Assert.Equal(r.Tag, row.SponsorName)
        Assert.Equal(r.Tag, row.TrophyName)
        Assert.Equal(2L, row.CrewCount)

        ' DrawString edited on the view row is written back to tblEventList.
        row.DrawString = "2-3"
        Assert.Equal(1, adapter.Update(ds.qryEST))
        Assert.Equal(Of Object)("2-3", New tblEventListTableAdapter().GetData().Select($"EventID = {r.Event2}")(0)("DrawString"))
        Assert.Equal("2-3", Mine(Of TEMSDataSet.qryESTRow)(adapter.GetData(), $"EventID = {r.Event2}")(0).DrawString)
    End Sub

    <Fact>
    Public Sub qryRaceEvents_ReadsRacesWithTheirEventAndWritesThemBack()
        Dim r As New Regatta()
        Dim adapter As New qryRaceEventsTableAdapter()
        Dim table = adapter.GetData()
        Dim rows = table.Select(r.Mine, "RaceNo")
        ' Sorted by RaceNo, races 1, 2 and 3 belong to events 2, 1 and 2.
        Assert.Equal({r.Tag & "2", r.Tag & "1", r.Tag & "2"}, rows.Select(Function(x) x("EventIDEL").ToString()))

        ' ReTime is set on race 2. In tblRaceList that race is found by CompetitionID and RaceNo1.
        rows(1)("ReTime") = "7:31"
        Assert.Equal(1, adapter.Update(table))
        Dim stored = New tblRaceListTableAdapter().GetData().Select($"CompetitionID = {r.CompetitionID} AND RaceNo1 = 2")(0)
        Assert.Equal(Of Object)("7:31", stored("ReTime"))
        Assert.Equal(Of Object)("7:31", adapter.GetData().Select($"{r.Mine} AND RaceNo = 2")(0)("ReTime"))
    End Sub

    <Fact>
    Public Sub qryRaceSchedule_ReadsRacesInTimeOrderWithClubNamesAndWritesThemBack()
        Dim r As New Regatta()
        Dim adapter As New qryRaceScheduleTableAdapter(), ds As New TEMSDataSet()
        adapter.Fill(ds.qryRaceSchedule)
        ' No sort is passed, so the expected order 1, 2, 3 has to come from the view itself.
        Dim rows = Mine(Of TEMSDataSet.qryRaceScheduleRow)(ds.qryRaceSchedule, r.Mine)
        Assert.Equal({1, 2, 3}, rows.Select(Function(x) x.RaceNo))
        Assert.Equal(r.Tag & " Rowing Club", rows(0).NameToClub1)
        ' Race 2 is expected to have no club name for its second lane.
        Assert.True(rows(1).IsNameToClub2Null())

        rows(2).ReTime = "8:02"
        Assert.Equal(1, adapter.Update(ds.qryRaceSchedule))
        Assert.Equal(Of Object)("8:02", New tblRaceListTableAdapter().GetData().Select($"CompetitionID = {r.CompetitionID} AND RaceNo1 = 3")(0)("ReTime"))
    End Sub

    ' The counts leave out withdrawn and scratched crews: scratching one of the two crews of
    ' event 2 leaves it without opposition.
    <Fact>
    Public Sub ScratchedCrew_IsLeftOutOfCountsAndOpposition()
        Dim r As New Regatta()
        Dim crews As New tblCrewListTableAdapter()
        Dim crewTable = crews.GetData()
        ' Crew 3 is loaded, marked as scratched and saved before any view is read, so every view
        ' below sees the change.
        Dim crew3 = Mine(Of TEMSDataSet.tblCrewListRow)(crewTable, $"CrewListID = {r.Crew3}")(0)
        crew3.Scratched = 1
        crews.Update(crewTable)

        Dim counts = New qryEntriesCrewCountTableAdapter().GetData().Select(r.Mine, "EventNo")
        ' Event 2 falls from two counted crews to one.
        Assert.Equal({1L, 1L, 0L}, counts.Select(Function(x) CLng(x("CrewCount"))))
        ' Crew 2 now has no opposition, so it is listed with crew 1.
        Assert.Equal({r.Crew1, r.Crew2}, New qryNoOppoTableAdapter().GetData().Select(r.Mine, "CrewNo").Select(Function(x) CInt(x("CrewListIDCC"))))
        ' No doubling row is expected for Dee.
        Assert.Empty(New qryDoubling1TableAdapter().GetData().Select($"MemberLastName = '{r.Tag}' AND MemberFirstName = 'Dee'"))
    End Sub
End Class
