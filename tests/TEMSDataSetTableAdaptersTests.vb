' Tests adapters of TEMSDataSet against the database: two tables through insert, fill, update and
' delete, and three views read from a fixture that a fresh Regatta writes. The table tests tag
' their rows with NewTag and delete what they wrote. The view tests fill the whole view, narrow it
' with the Regatta's competition filter and compare against the IDs the fixture read back.
Imports EvlaZo
Imports EvlaZo.TEMSDataSetTableAdapters

' The adapters of project EvlaZo.TEMSDataSetTableAdapters.
Public Class TEMSDataSetTableAdaptersTests

    <Fact>
    Public Sub tblCompetitions_InsertFillUpdateDelete()
        Dim tag = NewTag(), adapter As New tblCompetitionsTableAdapter(), ds As New TEMSDataSet()
        ' Time columns take Dates on Date.MinValue; nine reads back as a 9:00 TimeSpan and gap as
        ' four minutes.
        Dim day As New Date(2027, 5, 8), nine = Date.MinValue.AddHours(9), gap = Date.MinValue.AddMinutes(4)
        ' Only Spring carries start time, gap, image and file name, so the Autumn row shows these
        ' columns as null.
        adapter.Insert(tag & " Spring", day, 2027, 0, nine, gap, Nothing, New Byte() {7}, "e.csv", Nothing, Nothing, Nothing)
        adapter.Insert(tag & " Autumn", day.AddMonths(5), 2027, 0, Nothing, Nothing, 12, Nothing, Nothing, Nothing, Nothing, Nothing)
        adapter.Fill(ds.tblCompetitions)
        ' Sorting by date makes rows(0) Spring and rows(1) Autumn, five months later.
        Dim rows = Mine(Of TEMSDataSet.tblCompetitionsRow)(ds.tblCompetitions, $"competition LIKE '{tag}*'", "competitiondate")
        Assert.Equal(New TimeSpan(9, 0, 0), rows(0).StartTime)
        Assert.Equal(New Byte() {7}, rows(0).CompImage)
        Assert.True(rows(1).IsStartTimeNull())

        rows(0).ScheduleCreated = 1
        rows(0).TimeBetween = New TimeSpan(0, 5, 0)
        ' Only rows(0) was changed, so one command is sent.
        Assert.Equal(1, adapter.Update(ds.tblCompetitions))
        ' Autumn's stored values serve as originals; any mismatch would make the delete affect no
        ' row.
        Assert.Equal(1, adapter.Delete(rows(1).ID, tag & " Autumn", day.AddMonths(5), 2027, 0, Nothing, Nothing, 12, Nothing, Nothing, Nothing, Nothing))

        Dim stored = Assert.Single(Mine(Of TEMSDataSet.tblCompetitionsRow)(adapter.GetData(), $"competition LIKE '{tag}*'"))
        Assert.Equal(1UL, stored.ScheduleCreated)
        Assert.Equal(New TimeSpan(0, 5, 0), stored.TimeBetween)
        ' The originals now include ScheduleCreated 1 and the five-minute gap just saved; the
        ' inserted 0 and four minutes would match nothing.
        Assert.Equal(1, adapter.Delete(stored.ID, tag & " Spring", day, 2027, 1, nine, Date.MinValue.AddMinutes(5), Nothing, "e.csv", Nothing, Nothing, Nothing))
    End Sub

    <Fact>
    Public Sub tblImport_InsertFillUpdate()
        Dim tag = NewTag(), adapter As New tblImportTableAdapter(), ds As New TEMSDataSet()
        ' One wide row whose Surname is the tag, which is how it is found below.
        Assert.Equal(1, adapter.Insert(9, 2027, "1", 2, 1, 0, "Open", "Senior", Nothing, Nothing, Nothing, "Elite", 0, Nothing, "2x", 0, "M2x",
                                       "Lea RC", "LRC", 55, "Lea A", 1, "1", tag, "Ann", New Date(1990, 1, 1), 70, "3", "4", 0, "AB123", "Lea RC", "LRC",
                                       New Date(2027, 1, 2), 1, Nothing, 0, 0, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                       Nothing, Nothing, Nothing, 0, Nothing, 3, 4))
        adapter.Fill(ds.tblImport)
        Dim row = Assert.Single(Mine(Of TEMSDataSet.tblImportRow)(ds.tblImport, $"Surname = '{tag}'"))
        Assert.Equal("AB123", row.MembershipNo)
        Assert.Equal(New Date(1990, 1, 1), row.DofB)

        row.Scratched = 1
        row.CrewNotes = "scratched"
        ' Both changed columns go out in the single update command for this row.
        Assert.Equal(1, adapter.Update(ds.tblImport))
        Dim stored = Assert.Single(Mine(Of TEMSDataSet.tblImportRow)(adapter.GetData(), $"Surname = '{tag}'"))
        Assert.Equal(1UL, stored.Scratched)
        Assert.Equal("scratched", stored.CrewNotes)
    End Sub

    <Fact>
    Public Sub qryCrewEvent_ReadsEachCrewWithItsEvent()
        Dim r As New Regatta()
        Dim ds As New TEMSDataSet()
        ' Fill loads the view for every competition in the database; the fixture's filter narrows
        ' it to one.
        Call New qryCrewEventTableAdapter().Fill(ds.qryCrewEvent)
        Dim rows = Mine(Of TEMSDataSet.qryCrewEventRow)(ds.qryCrewEvent, r.Mine, "CrewNo")
        ' Crew 1 is in event 1 and crews 2 to 4 in event 2, the withdrawn crew 4 included.
        Assert.Equal({r.Crew1, r.Crew2, r.Crew3, r.Crew4}, rows.Select(Function(x) x.CrewListID))
        Assert.Equal({r.Event1, r.Event2, r.Event2, r.Event2}, rows.Select(Function(x) x.EventID))
        Assert.Equal(r.Tag & " event 2", rows(1).EventName)
    End Sub

    <Fact>
    Public Sub qryWinnersbyEvent_ReadsTheDecidingRaceOfEachEvent()
        Dim r As New Regatta()
        Dim ds As New TEMSDataSet()
        Call New qryWinnersbyEventTableAdapter().Fill(ds.qryWinnersbyEvent)
        Dim rows = Mine(Of TEMSDataSet.qryWinnersbyEventRow)(ds.qryWinnersbyEvent, r.Mine, "EventNo")
        ' Event 3 has no race and so no row; each other event yields its final, race 2 and race 3,
        ' while the heat, race 1, is not read.
        Assert.Equal({r.Event1, r.Event2}, rows.Select(Function(x) x.EventID))
        Assert.Equal({2, 3}, rows.Select(Function(x) x.RaceNo))
        Assert.Equal(r.Tag & " crew 2", rows(1).CrewNameWin)
        Assert.Equal(r.Tag, rows(1).TrophyName)
        ' Event 2 has three crews, one withdrawn, and the view counts 2, as a Long.
        Assert.Equal(2L, rows(1).CrewCount)
    End Sub

    <Fact>
    Public Sub qryCompetitionSponsors_ReadsSponsorsAndWritesThemBack()
        Dim r As New Regatta()
        Dim adapter As New qryCompetitionSponsorsTableAdapter(), ds As New TEMSDataSet()
        adapter.Fill(ds.qryCompetitionSponsors)
        Dim row = Assert.Single(Mine(Of TEMSDataSet.qryCompetitionSponsorsRow)(ds.qryCompetitionSponsors, r.Mine))
        Assert.Equal(r.SponsorID, row.SponsorID)
        Assert.Equal(r.Day, row.CompetitionDate)

        row.SponsorLink = "sponsor.example"
        ' The change made through the view is written to the sponsors table, where the name set by
        ' the fixture stays as it was.
        Assert.Equal(1, adapter.Update(ds.qryCompetitionSponsors))
        Dim stored = New tblSponsorsTableAdapter().GetData().Select($"SponsorID = {r.SponsorID}")(0)
        Assert.Equal(Of Object)("sponsor.example", stored("SponsorLink"))
        Assert.Equal(Of Object)(r.Tag, stored("SponsorName"))
    End Sub
End Class
