' Tests the TEMSDataSet table adapters against the database, most of them in the same steps:
' insert two rows, fill a dataset table, select the test's own rows, change one and save it with
' Update, delete the other with Delete and its original values, then read back the single changed
' row and remove it. Rows are told apart by a tag from NewTag or NewClubIndex, or by a random ID
' for tables with no free text. Further tests cover the event list's extra fill queries, an insert
' made through the table, the optimistic concurrency of the generated commands and
' ClearBeforeFill.
Imports EvlaZo
Imports EvlaZo.TEMSDataSetTableAdapters

' The table adapters of project EvlaZo insert, fill, update and delete rows
' of the TEMS database.
Public Class TableAdapterTests

    ''' <summary>
    ''' Shared by every test of the class; NewId locks it around each draw, as Random must not be
    ''' used from several threads at once.
    ''' </summary>
    Private Shared ReadOnly Random As New Random()

    ' A key value no other test uses, for tables that hold no text to tag rows with.
    Private Shared Function NewId() As Integer
        SyncLock Random
            ' The upper bound is exclusive, so IDs run from 1,000,000 to Integer.MaxValue minus 1,
            ' above the small fixed IDs such as 5, 6 and 9 that other tests write.
            Return Random.Next(1000000, Integer.MaxValue)
        End SyncLock
    End Function

    <Fact>
    Public Sub tblClubList_InsertFillUpdateDelete()
        Dim tag = NewClubIndex(), adapter As New tblClubListTableAdapter(), ds As New TEMSDataSet()
        ' Both rows share the tag as ClubIndex, so the filter below picks out exactly these two,
        ' ordered by name.
        adapter.Insert(tag, "Alpha RC")
        adapter.Insert(tag, "Beta RC")
        adapter.Fill(ds.tblClubList)
        Dim rows = Mine(Of TEMSDataSet.tblClubListRow)(ds.tblClubList, $"ClubIndex = '{tag}'", "ClubName")
        Assert.Equal({"Alpha RC", "Beta RC"}, rows.Select(Function(r) r.ClubName))

        rows(0).ClubName = "Alpha BC"
        ' Only rows(0) is modified, so Update writes it alone and returns 1.
        Assert.Equal(1, adapter.Update(ds.tblClubList))
        ' Delete takes the key, then the original index and name, and matches only a row that
        ' nothing changed since it was read.
        Assert.Equal(1, adapter.Delete(rows(1).ClubListID, tag, "Beta RC"))

        Dim stored = Mine(Of TEMSDataSet.tblClubListRow)(adapter.GetData(), $"ClubIndex = '{tag}'")
        Assert.Equal("Alpha BC", Assert.Single(stored).ClubName)
        ' Removes the test's last row; its count is not checked.
        adapter.Delete(stored(0).ClubListID, tag, "Alpha BC")
    End Sub

    <Fact>
    Public Sub tblCompetitionClubs_InsertFillUpdateDelete()
        Dim tag = NewClubIndex(), adapter As New tblCompetitionClubsTableAdapter(), ds As New TEMSDataSet()
        adapter.Insert(5, tag)
        adapter.Insert(6, tag)
        adapter.Fill(ds.tblCompetitionClubs)
        Dim rows = Mine(Of TEMSDataSet.tblCompetitionClubsRow)(ds.tblCompetitionClubs, $"ClubIndex = '{tag}'", "CompetitionIDCC")
        ' CompetitionIDCC is typed UInteger, hence the 5UI and 6UI; the sort made the row with 5
        ' come first.
        Assert.Equal({5UI, 6UI}, rows.Select(Function(r) r.CompetitionIDCC))

        rows(0).CompetitionIDCC = 7
        Assert.Equal(1, adapter.Update(ds.tblCompetitionClubs))
        ' The originals are the competition 6 and the tag; the row with 7 is the one just updated.
        Assert.Equal(1, adapter.Delete(rows(1).CompClubID, 6, tag))

        Dim stored = Mine(Of TEMSDataSet.tblCompetitionClubsRow)(adapter.GetData(), $"ClubIndex = '{tag}'")
        Assert.Equal(7UI, Assert.Single(stored).CompetitionIDCC)
        adapter.Delete(stored(0).CompClubID, 7, tag)
    End Sub

    <Fact>
    Public Sub tblCrewList_InsertFillUpdateDelete()
        Dim tag = NewTag(), adapter As New tblCrewListTableAdapter(), ds As New TEMSDataSet()
        Dim day As New Date(2027, 4, 3)
        ' The crews differ in their first argument, 1 and 2, in their identifiers and in the paid
        ' flag: only the first is paid, with no paid date.
        adapter.Insert(1, 10, tag, 9, tag & "1", tag & "1", "LRC", day, 1, Nothing, 0, 0, 1, 0, 0, 0, Nothing, 0, Nothing, 12.5, Nothing, Nothing, 1)
        adapter.Insert(2, 11, tag, 9, tag & "2", tag & "2", "LRC", day, 0, Nothing, 0, 0, 1, 0, 0, 0, Nothing, 0, Nothing, 20.0, Nothing, Nothing, 2)
        adapter.Fill(ds.tblCrewList)
        ' Both crews carry the tag as ARACrewName; sorting by CrewNo puts crew 1 first.
        Dim rows = Mine(Of TEMSDataSet.tblCrewListRow)(ds.tblCrewList, $"ARACrewName = '{tag}'", "CrewNo")
        Assert.Equal({tag & "1", tag & "2"}, rows.Select(Function(r) r.EventIdentifier))
        ' Paid reads back as an unsigned 64-bit flag, hence 1UL.
        Assert.Equal(1UL, rows(0).Paid)
        Assert.True(rows(0).IsPaidDateNull())

        rows(0).Withdrawn = 1
        rows(0).CrewNotes = "withdrawn by club"
        Assert.Equal(1, adapter.Update(ds.tblCrewList))
        ' This Delete takes the first original before the key, then the remaining originals in
        ' Insert's order.
        Assert.Equal(1, adapter.Delete(2, rows(1).CrewListID, 11, tag, 9, tag & "2", tag & "2", "LRC", day, 0, Nothing, 0, 0, 1, 0, 0, 0, Nothing, 0, Nothing, 20.0, Nothing, Nothing, 2))

        Dim stored = Assert.Single(Mine(Of TEMSDataSet.tblCrewListRow)(adapter.GetData(), $"ARACrewName = '{tag}'"))
        Assert.Equal(1UL, stored.Withdrawn)
        Assert.Equal("withdrawn by club", stored.CrewNotes)
        ' Deleting through the row and calling Update removes the rest; its count is not checked.
        stored.Delete()
        adapter.Update(stored)
    End Sub

    <Fact>
    Public Sub tblEventList_InsertFillFillByUpdateDelete()
        ' The random competition ID belongs to this test's events alone; no competition row is
        ' written for it.
        Dim tag = NewTag(), competition = CUInt(NewId())
        Dim adapter As New tblEventListTableAdapter(), ds As New TEMSDataSet()
        ' 16:00 as a Date on MinValue, which FinalTime reads back as a TimeSpan.
        Dim final As Date = Date.MinValue.AddHours(16)
        adapter.Insert(1, tag & " Single", tag & "1", 1, competition, 1, "Senior", "Open", 1, 0, "Elite", Nothing, Nothing, Nothing, Nothing, 1.0, 0, "1x", 0, final, Nothing, Nothing)
        adapter.Insert(2, tag & " Double", tag & "2", 2, competition, 2, "Senior", "Women", 1, 0, "Elite", Nothing, Nothing, Nothing, Nothing, 2.0, 0, "2x", 0, final, Nothing, Nothing)
        adapter.Fill(ds.tblEventList)
        Dim rows = Mine(Of TEMSDataSet.tblEventListRow)(ds.tblEventList, $"CompetitionID = {competition}", "EventNo")
        Assert.Equal({tag & "1", tag & "2"}, rows.Select(Function(r) r.EventIdentifierEL))
        Assert.Equal(New TimeSpan(16, 0, 0), rows(0).FinalTime)

        ' FillByEventNo reads the events of one competition with their crew counts;
        ' FillBy those with crews entered.
        Dim crews As New tblCrewListTableAdapter()
        ' A crew only for the first event, identifier tag & 1, so only that event has a crew
        ' entered.
        crews.Insert(1, 1, tag, competition, tag & "1", tag & "1", "LRC", Nothing, 0, Nothing, 0, 0, 0, 0, 0, 0, Nothing, 0, Nothing, Nothing, Nothing, Nothing, 1)
        Dim byCompetition As New TEMSDataSet.tblEventListDataTable()
        ' This fill takes the competition as Integer while the column is UInteger, hence CInt.
        adapter.FillByEventNo(byCompetition, CInt(competition))
        Assert.Equal(2, byCompetition.Rows.Count)
        ' The count for the first event is 1 and reads back as a Long.
        Assert.Equal(1L, byCompetition.Select($"EventIdentifierEL = '{tag}1'")(0)("CrewCount"))
        Dim withCrews As New TEMSDataSet.tblEventListDataTable()
        ' FillBy takes no competition, so it loads events of all competitions and the check below
        ' filters by this test's ID.
        adapter.FillBy(withCrews)
        ' FillBy reads no final time: the row gives the default.
        Dim withCrew As TEMSDataSet.tblEventListRow = Assert.Single(withCrews.Select($"CompetitionID = {competition}"))
        Assert.Equal(TimeSpan.Zero, withCrew.FinalTime)

        rows(0).EventName = tag & " Single Sculls"
        Assert.Equal(1, adapter.Update(ds.tblEventList))
        ' Deletes the second event: key first, then every original value, final time again as a
        ' Date.
        Assert.Equal(1, adapter.Delete(rows(1).EventID, 2, tag & " Double", tag & "2", 2, competition, 2, "Senior", "Women", 1, 0, "Elite", Nothing, Nothing, Nothing, Nothing, 2.0, 0, "2x", 0, final, Nothing, Nothing))

        Dim stored = Assert.Single(Mine(Of TEMSDataSet.tblEventListRow)(adapter.GetData(), $"CompetitionID = {competition}"))
        Assert.Equal(tag & " Single Sculls", stored.EventName)
        ' Cleanup removes the remaining event and then the crew, each by deleting the row and
        ' calling Update.
        stored.Delete()
        adapter.Update(stored)
        Dim crew = crews.GetData().Select($"ARACrewName = '{tag}'")(0)
        crew.Delete()
        crews.Update(crew)
    End Sub

    <Fact>
    Public Sub tblMembers_InsertFillUpdateDelete()
        Dim tag = NewTag(), adapter As New tblMembersTableAdapter(), ds As New TEMSDataSet()
        Dim born As New Date(1990, 6, 1)
        ' The second member leaves birth date and both trailing numbers null, which IsNull
        ' confirms below.
        adapter.Insert(101, "Ann", tag, born, 3, 4)
        adapter.Insert(102, "Bob", tag, Nothing, Nothing, Nothing)
        adapter.Fill(ds.tblMembers)
        ' Sorting by MembershipNo puts 101 first.
        Dim rows = ds.tblMembers.Select($"MemberLastName = '{tag}'", "MembershipNo")
        Assert.Equal(born, rows(0)("MemberDOB"))
        Assert.True(rows(1).IsNull("MemberDOB"))

        ' RowingPointsNo is the last Insert argument, 4 for the first member, now 5.
        rows(0)("RowingPointsNo") = 5UI
        Assert.Equal(1, adapter.Update(ds.tblMembers))
        Assert.Equal(1, adapter.Delete(CUInt(rows(1)("ID")), 102, "Bob", tag, Nothing, Nothing, Nothing))

        Dim stored = Assert.Single(adapter.GetData().Select($"MemberLastName = '{tag}'"))
        Assert.Equal(5UI, stored("RowingPointsNo"))
        ' The originals include the updated 5; the inserted 4 would match nothing.
        adapter.Delete(CUInt(stored("ID")), 101, "Ann", tag, born, 3, 5)
    End Sub

    <Fact>
    Public Sub tblMembership_InsertFillUpdateDelete()
        Dim tag = NewTag(), adapter As New tblMembershipTableAdapter(), ds As New TEMSDataSet()
        ' The first argument is the member ID in the fixture's use, here simply 1 and 2.
        adapter.Insert(1, tag & "A", 2027, 3)
        adapter.Insert(2, tag & "B", 2026, 12)
        adapter.Fill(ds.tblMembership)
        ' In DataTable.Select, * after LIKE matches any ending, so both full numbers match, sorted
        ' A before B.
        Dim rows = ds.tblMembership.Select($"MembershipNoFull LIKE '{tag}*'", "MembershipNoFull")
        Assert.Equal(2027, rows(0)("ExpiryYear"))

        rows(0)("ExpiryYear") = 2028
        Assert.Equal(1, adapter.Update(ds.tblMembership))
        ' The key is read as Integer here, followed by the originals in Insert's order.
        Assert.Equal(1, adapter.Delete(CInt(rows(1)("ID")), 2, tag & "B", 2026, 12))

        Dim stored = Assert.Single(adapter.GetData().Select($"MembershipNoFull LIKE '{tag}*'"))
        Assert.Equal(2028, stored("ExpiryYear"))
        adapter.Delete(CInt(stored("ID")), 1, tag & "A", 2028, 3)
    End Sub

    <Fact>
    Public Sub tblSAContact_InsertFillUpdateDelete()
        Dim tag = NewTag(), adapter As New tblSAContactTableAdapter(), ds As New TEMSDataSet()
        ' The mobile numbers order the rows; only the first contact has an email.
        adapter.Insert(3, tag, "0700", "a@b.c", Nothing, Nothing, "LRC")
        adapter.Insert(4, tag, "0701", Nothing, Nothing, Nothing, "KRC")
        adapter.Fill(ds.tblSAContact)
        Dim rows = Mine(Of TEMSDataSet.tblSAContactRow)(ds.tblSAContact, $"SAName = '{tag}'", "SAMobile")
        ' ClubIndexSAC is the last Insert argument.
        Assert.Equal({"LRC", "KRC"}, rows.Select(Function(r) r.ClubIndexSAC))

        rows(0).ClubIndexSAC = "TRC"
        Assert.Equal(1, adapter.Update(ds.tblSAContact))
        ' The first original, 4, takes the place of the competition ID that the fixture passes
        ' there.
        Assert.Equal(1, adapter.Delete(CInt(rows(1)("SAContactID")), 4, tag, "0701", Nothing, Nothing, Nothing, "KRC"))

        Dim stored = Assert.Single(Mine(Of TEMSDataSet.tblSAContactRow)(adapter.GetData(), $"SAName = '{tag}'"))
        Assert.Equal("TRC", stored.ClubIndexSAC)
        adapter.Delete(CInt(stored("SAContactID")), 3, tag, "0700", "a@b.c", Nothing, Nothing, "TRC")
    End Sub

    <Fact>
    Public Sub tblSeats_InsertFillUpdateDelete()
        Dim tag = NewTag(), adapter As New tblSeatsTableAdapter(), ds As New TEMSDataSet()
        ' Both seats belong to crew 1 with 7 as last value; only the membership number carries the
        ' tag.
        adapter.Insert(1, "1", "1", tag & "1", 7)
        adapter.Insert(1, "2", "2", tag & "2", 7)
        adapter.Fill(ds.tblSeats)
        Dim rows = Mine(Of TEMSDataSet.tblSeatsRow)(ds.tblSeats, $"MembershipNoS LIKE '{tag}*'", "BowNo")
        Assert.Equal({tag & "1", tag & "2"}, rows.Select(Function(r) r.MembershipNoS))

        ' BowNo is among the values the later Delete matches on, so that delete must pass S.
        rows(0).BowNo = "S"
        Assert.Equal(1, adapter.Update(ds.tblSeats))
        ' This Delete takes no separate ID, only the five values Insert took, and matches the
        ' second seat by all of them.
        Assert.Equal(1, adapter.Delete(1, "2", "2", tag & "2", 7))

        Dim stored = Assert.Single(Mine(Of TEMSDataSet.tblSeatsRow)(adapter.GetData(), $"MembershipNoS LIKE '{tag}*'"))
        Assert.Equal("S", stored.BowNo)
        ' Cleanup matches the first seat by its new BowNo S; with 1 it would match nothing.
        adapter.Delete(1, "1", "S", tag & "1", 7)
    End Sub

    <Fact>
    Public Sub tblBreaks_InsertFillUpdateDelete()
        Dim competition = CUInt(NewId()), adapter As New tblBreaksTableAdapter(), ds As New TEMSDataSet()
        ' Noon and a fifteen-minute length, written as Dates on MinValue.
        Dim noon = Date.MinValue.AddHours(12), quarter = Date.MinValue.AddMinutes(15)
        adapter.Insert(noon, quarter, competition)
        ' The second break starts at 15:00 with no length.
        adapter.Insert(noon.AddHours(3), Nothing, competition)
        adapter.Fill(ds.tblBreaks)
        ' Sorting by BreakStart puts the noon break first.
        Dim rows = Mine(Of TEMSDataSet.tblBreaksRow)(ds.tblBreaks, $"CompetitionID = {competition}", "BreakStart")
        Assert.Equal(New TimeSpan(0, 15, 0), rows(0).BreakLength)
        Assert.True(rows(1).IsBreakLengthNull())

        rows(0).BreakLength = New TimeSpan(0, 30, 0)
        Assert.Equal(1, adapter.Update(ds.tblBreaks))
        ' idtblBreaks is the key; the originals are 15:00, a null length and the competition.
        Assert.Equal(1, adapter.Delete(rows(1).idtblBreaks, noon.AddHours(3), Nothing, competition))

        Dim stored = Assert.Single(Mine(Of TEMSDataSet.tblBreaksRow)(adapter.GetData(), $"CompetitionID = {competition}"))
        Assert.Equal(New TimeSpan(0, 30, 0), stored.BreakLength)
        stored.Delete()
        adapter.Update(stored)
    End Sub

    <Fact>
    Public Sub tblRaceList_InsertFillUpdateDelete()
        Dim tag = NewTag(), competition = CUInt(NewId()), adapter As New tblRaceListTableAdapter(), ds As New TEMSDataSet()
        Dim start = Date.MinValue.AddHours(9)
        ' The tag goes in Notes, the column the rows are selected by; the heat names two crews and
        ' their clubs, the final names none.
        adapter.Insert(1, "Heat", competition, start, Nothing, 3, 1, 2, Nothing, 3, Nothing, tag, "Crew A", "LRC", "Crew B", "KRC", Nothing, Nothing)
        adapter.Insert(3, "Final", competition, start.AddHours(2), Nothing, 3, Nothing, Nothing, Nothing, Nothing, Nothing, tag, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        adapter.Fill(ds.tblRaceList)
        ' Sorting by RaceNo1 orders race 1, the heat, before race 3, the final.
        Dim rows = Mine(Of TEMSDataSet.tblRaceListRow)(ds.tblRaceList, $"Notes = '{tag}'", "RaceNo1")
        Assert.Equal({"Heat", "Final"}, rows.Select(Function(r) r.RaceType))
        Assert.Equal(New TimeSpan(9, 0, 0), rows(0).RaceTime)

        ' One column is set through the typed property and one by name; both go out in the same
        ' update.
        rows(0).CrewNoWin = 2
        rows(0)("CrewNameWin") = "Crew B"
        ' Update takes the whole dataset here; only the heat changed, so it returns 1.
        Assert.Equal(1, adapter.Update(ds))
        ' The key sits thirteenth, after the original Notes and before the originals of the six
        ' crew and club columns.
        Assert.Equal(1, adapter.Delete(3, "Final", competition, start.AddHours(2), Nothing, 3, Nothing, Nothing, Nothing, Nothing, Nothing, tag, rows(1).RaceListID1, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))

        Dim stored = Assert.Single(Mine(Of TEMSDataSet.tblRaceListRow)(adapter.GetData(), $"Notes = '{tag}'"))
        Assert.Equal(Of Object)("Crew B", stored("CrewNameWin"))
        stored.Delete()
        adapter.Update(stored)
    End Sub

    <Fact>
    Public Sub tblCompetitionSponsors_InsertFillUpdateDelete()
        ' This adapter takes Integer, so the random ID is not converted to UInteger here.
        Dim competition = NewId(), adapter As New tblCompetitionSponsorsTableAdapter(), ds As New TEMSDataSet()
        adapter.Insert(competition, 1)
        adapter.Insert(competition, 2)
        adapter.Fill(ds.tblCompetitionSponsors)
        ' Sorting by SponsorIDCS puts sponsor 1 first.
        Dim rows = ds.tblCompetitionSponsors.Select($"CompetitionID = {competition}", "SponsorIDCS")
        Assert.Equal(2, rows.Length)

        ' Sponsor 1 of the competition becomes sponsor 3.
        rows(0)("SponsorIDCS") = 3
        Assert.Equal(1, adapter.Update(ds.tblCompetitionSponsors))
        ' Delete takes just the two values, the competition and the sponsor, and removes the pair
        ' with sponsor 2.
        Assert.Equal(1, adapter.Delete(competition, 2))

        Dim stored = Assert.Single(adapter.GetData().Select($"CompetitionID = {competition}"))
        Assert.Equal(3, stored("SponsorIDCS"))
        ' Cleanup passes the new sponsor 3; with 1 it would match nothing.
        adapter.Delete(competition, 3)
    End Sub

    <Fact>
    Public Sub tblSponsors_InsertFillUpdateDelete()
        Dim tag = NewTag(), adapter As New tblSponsorsTableAdapter(), ds As New TEMSDataSet()
        ' The first sponsor has link, image and note; the second only name, phone and year.
        adapter.Insert(tag, "0800", "a.example", New Byte() {1, 2, 3}, "gold", 2027)
        adapter.Insert(tag, "0801", Nothing, Nothing, Nothing, 2027)
        adapter.Fill(ds.tblSponsors)
        Dim rows = ds.tblSponsors.Select($"SponsorName = '{tag}'", "SponsorPhoneNo")
        ' xUnit compares the image arrays element by element.
        Assert.Equal(New Byte() {1, 2, 3}, rows(0)("SponsorImage"))
        Assert.True(rows(1).IsNull("SponsorLink"))

        rows(0)("SponsorNote") = "silver"
        Assert.Equal(1, adapter.Update(ds.tblSponsors))
        ' The image is not among the originals: after the key come name, phone, link, note and
        ' year.
        Assert.Equal(1, adapter.Delete(CUInt(rows(1)("SponsorID")), tag, "0801", Nothing, Nothing, 2027))

        Dim stored = Assert.Single(adapter.GetData().Select($"SponsorName = '{tag}'"))
        Assert.Equal(Of Object)("silver", stored("SponsorNote"))
        adapter.Delete(CUInt(stored("SponsorID")), tag, "0800", "a.example", "silver", 2027)
    End Sub

    <Fact>
    Public Sub tblTrophies_InsertFillUpdateDelete()
        Dim tag = NewTag(), adapter As New tblTrophiesTableAdapter(), ds As New TEMSDataSet()
        ' The notes cup and plate order the rows; only plate has an image.
        adapter.Insert(tag, "cup", Nothing)
        adapter.Insert(tag, "plate", New Byte() {9})
        adapter.Fill(ds.tblTrophies)
        Dim rows = Mine(Of TEMSDataSet.tblTrophiesRow)(ds.tblTrophies, $"TrophyName = '{tag}'", "TrophyNote")
        Assert.Equal({"cup", "plate"}, rows.Select(Function(r) r.TrophyNote))
        Assert.Equal(New Byte() {9}, rows(1).TrophyImage)

        rows(0).TrophyNote = "bowl"
        Assert.Equal(1, adapter.Update(ds.tblTrophies))
        ' As with sponsors, the originals leave out the image: key, name and note.
        Assert.Equal(1, adapter.Delete(CUInt(rows(1).TrophyID), tag, "plate"))

        Dim stored = Assert.Single(Mine(Of TEMSDataSet.tblTrophiesRow)(adapter.GetData(), $"TrophyName = '{tag}'"))
        Assert.Equal("bowl", stored.TrophyNote)
        adapter.Delete(CUInt(stored.TrophyID), tag, "bowl")
    End Sub

    <Fact>
    Public Sub tblUsers_InsertFillUpdateDelete()
        Dim tag = NewTag(), adapter As New tblUsersTableAdapter(), ds As New TEMSDataSet()
        ' The users are ordered by first name; the second has no email but a value in the last
        ' column.
        adapter.Insert(tag, "pw1", "Ann", "Lee", "ann@x", "Admin", Nothing)
        adapter.Insert(tag, "pw2", "Bob", "Ray", Nothing, "Steward", "Bobby")
        adapter.Fill(ds.tblUsers)
        Dim rows = ds.tblUsers.Select($"UserName = '{tag}'", "FirstName")
        Assert.Equal(Of Object)("Admin", rows(0)("role"))

        rows(0)("role") = "Steward"
        Assert.Equal(1, adapter.Update(ds.tblUsers))
        ' The originals follow Insert's order after the key, so they must repeat every value the
        ' second user was given.
        Assert.Equal(1, adapter.Delete(CUInt(rows(1)("idtblUsers")), tag, "pw2", "Bob", "Ray", Nothing, "Steward", "Bobby"))

        Dim stored = Assert.Single(adapter.GetData().Select($"UserName = '{tag}'"))
        Assert.Equal(Of Object)("Steward", stored("role"))
        adapter.Delete(CUInt(stored("idtblUsers")), tag, "pw1", "Ann", "Lee", "ann@x", "Steward", Nothing)
    End Sub

    <Fact>
    Public Sub xtblCompetitions_InsertFillAndInsertThroughTheTable()
        Dim tag = NewTag(), adapter As New xtblCompetitionsTableAdapter(), ds As New TEMSDataSet()
        Dim day As New Date(2027, 7, 4)
        ' This xtblCompetitions adapter belongs to TEMSDataSetTableAdapters, not to the SybeVio
        ' adapters of the other test class.
        Assert.Equal(1, adapter.Insert(tag & " Regatta", day, 2027, Nothing, Nothing, "entries@x"))
        adapter.Fill(ds.xtblCompetitions)
        Dim row = Assert.Single(Mine(Of TEMSDataSet.xtblCompetitionsRow)(ds.xtblCompetitions, $"Competition LIKE '{tag}*'"))
        Assert.Equal(day, row.CompetitionDate)
        Assert.Equal("entries@x", row.AdminEmail)

        ' A row created in the table and added there is in the Added state, so Update runs the
        ' insert command for it.
        Dim added = CType(ds.xtblCompetitions.NewRow(), TEMSDataSet.xtblCompetitionsRow)
        added.Competition = tag & " Head"
        added.CompetitionDate = day.AddDays(1)
        added.CompetitionYear = 2027
        ds.xtblCompetitions.Rows.Add(added)
        Assert.Equal(1, adapter.Update(ds.xtblCompetitions))

        ' Sorting by CompetitionDate puts the Regatta before the Head, one day later.
        Dim stored = Mine(Of TEMSDataSet.xtblCompetitionsRow)(adapter.GetData(), $"Competition LIKE '{tag}*'", "CompetitionDate")
        Assert.Equal({tag & " Regatta", tag & " Head"}, stored.Select(Function(r) r.Competition))
    End Sub

    ' The optimistic WHERE of the generated commands: a row changed by another caller since
    ' it was read is neither overwritten nor deleted, through the table or through Delete.
    <Fact>
    Public Sub StaleRow_UpdateAndDelete_ReportConcurrencyViolation()
        Dim tag = NewClubIndex(), adapter As New tblClubListTableAdapter()
        adapter.Insert(tag, "Alpha RC")
        ' This copy keeps Alpha RC as the row's original name.
        Dim stale = adapter.GetData()
        Dim row = Mine(Of TEMSDataSet.tblClubListRow)(stale, $"ClubIndex = '{tag}'")(0)
        ' The parameter form takes new values, key and originals, and renames the stored row to
        ' Alpha BC behind the copy.
        Assert.Equal(1, adapter.Update(tag, "Alpha BC", row.ClubListID, tag, "Alpha RC"))

        row.ClubName = "Lost"
        ' The copy's original Alpha RC no longer matches, so no row is affected and Update throws
        ' DBConcurrencyException.
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(stale))
        ' Called directly, Delete with the old name matches nothing and returns 0 instead of
        ' throwing.
        Assert.Equal(0, adapter.Delete(row.ClubListID, tag, "Alpha RC"))
        ' RejectChanges drops the local edit so the row is deleted rather than modified; the
        ' deletion still carries Alpha RC and fails the same way.
        row.RejectChanges()
        row.Delete()
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(stale))

        Dim stored = Assert.Single(Mine(Of TEMSDataSet.tblClubListRow)(adapter.GetData(), $"ClubIndex = '{tag}'"))
        Assert.Equal("Alpha BC", stored.ClubName)
        adapter.Delete(stored.ClubListID, tag, "Alpha BC")
    End Sub

    ' ClearBeforeFill: on, a Fill replaces what the table holds; off, it adds the stored
    ' rows to it and keeps rows not yet saved.
    <Fact>
    Public Sub Fill_ClearsTheTableOnlyWhenClearBeforeFillIsOn()
        Dim tag = NewClubIndex(), adapter As New tblClubListTableAdapter()
        adapter.Insert(tag, "Stored RC")
        Dim table As New TEMSDataSet.tblClubListDataTable()
        ' A row added to the table in memory and never saved.
        Dim unsaved = CType(table.NewRow(), TEMSDataSet.tblClubListRow)
        unsaved.ClubIndex = tag
        unsaved.ClubName = "Unsaved RC"
        table.Rows.Add(unsaved)

        ' With ClearBeforeFill off, Fill loads the stored row beside the unsaved one, and both
        ' names appear.
        adapter.ClearBeforeFill = False
        adapter.Fill(table)
        Assert.Equal({"Stored RC", "Unsaved RC"}, Mine(Of TEMSDataSet.tblClubListRow)(table, $"ClubIndex = '{tag}'", "ClubName").Select(Function(r) r.ClubName))
        adapter.ClearBeforeFill = True
        ' With it on, Fill empties the table first, so the unsaved row is gone and only the stored
        ' one remains.
        adapter.Fill(table)
        Dim stored = Assert.Single(Mine(Of TEMSDataSet.tblClubListRow)(table, $"ClubIndex = '{tag}'"))
        Assert.Equal("Stored RC", stored.ClubName)
        ' Cleanup removes the stored row by its key and original values.
        adapter.Delete(stored.ClubListID, tag, "Stored RC")
    End Sub
End Class
